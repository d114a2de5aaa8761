' The numeric editor selects all its text when it gains focus. Enter moves focus forward with a
' sent Tab, and the Up arrow moves it back with Shift+Tab.
Imports Infragistics.Win.UltraWinEditors

Public Class uNumericBox
    Inherits UltraNumericEditor

    Private Sub uNumericBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        Me.SelectAll()
    End Sub

    Private Sub uNumericBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Enter Then
            ' replaces KeyPreview set to true for the form
            e.Handled = True
            SendKeys.Send("{TAB}")
        ElseIf e.KeyData = Keys.Up Then
            e.Handled = True
            SendKeys.Send("+{TAB}")
        End If
    End Sub


End Class
