Namespace ScammerScoreboard
Public Class Variables
    Public Shared ver As String = "V" & My.Application.Info.Version.ToString
    Public Shared Sub ParseVariables(input As Label)
        ' Replaces every %ver% placeholder in the label's text.
        input.Text = input.Text.Replace("%ver%", ver)
    End Sub
    Public Function add()
        Dim points As Integer = 10
        ' Label text converts implicitly to Integer, so non-numeric score text throws
        ' InvalidCastException.
        Dim score As Integer = main.Label6.Text
        ' The sum is written back as text, so "20" becomes "30".
        main.Label6.Text = points + score
        Return VariantType.Null
    End Function
    Public Function bonus()
        Dim points As Integer = 5
        ' Same as add but adds 5, with the same cast rule on the label text.
        Dim score As Integer = main.Label6.Text
        main.Label6.Text = points + score
        Return VariantType.Null
    End Function
End Class
End Namespace
