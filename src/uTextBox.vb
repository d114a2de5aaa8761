Imports Infragistics.Win.UltraWinEditors

Public Class uTextBox
    Inherits UltraTextEditor

    Private Sub uTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Handled is left False here, so the editor still processes the Enter key as well.
        If e.KeyData = Keys.Enter Then
            ' replaces KeyPreview set to true for the form
            SendKeys.Send("{TAB}")
        End If
    End Sub

End Class
