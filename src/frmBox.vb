Option Strict Off
Option Explicit On
''' <summary>
''' Read-only text window for error messages and listings. Callers set the caption and txtBox.Text
''' and then show it, usually with ShowDialog.
''' </summary>
Public Class frmBox

    Private Sub frmBox_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus goes to Close, so the text is not all selected and Enter or Escape closes the box.
        txtBox.SelectionStart = 0
        txtBox.SelectionLength = 0
        txtBox.ScrollToCaret()
        btnClose.Focus()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
