' Handles the form's menu commands for checking, reading and saving inputs. Checking and saving
' first store the form's values with SaveValues and stop if PostErrorCancel reports a problem.
' Reading and saving go through frmParticles and refill the form with AssignValues only when Ier
' is not set afterwards.
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmWQComponents
    Inherits System.Windows.Forms.Form
#Region "Menu and toolbar events"
    Sub OnTextboxChange(sender As Object, e As EventArgs)
        ' Controls tagged "txt" skip the positive-number check.
        If sender.tag = "txt" Then Exit Sub
        Dim S As String = sender.Text
        If Not VerifyPositive(S) Then
            sender.Text = S
            sender.Text = ""
        Else
            sender.text = S
        End If
    End Sub
    Private Sub mnuCheck_Click(sender As Object, e As EventArgs) Handles mnuCheck.Click
        SaveValues()
        ' A True result means errors were found, so CaseBackup(1) runs and the form closes.
        If PostErrorCancel() Then
            CaseBackup(1)
            Me.Close()
            Exit Sub
        Else
            MsgBox("Inputs seem OK")
        End If
    End Sub

    Private Sub mnuRead_Click(sender As Object, e As EventArgs) Handles mnuRead.Click
        frmParticles.ReadFile()
        If Ier Then Exit Sub
        AssignValues()
    End Sub

    Private Sub mnuSave_Click(sender As Object, e As EventArgs) Handles mnuSave.Click
        SaveValues()
        ' Nothing is written to file while PostErrorCancel reports errors.
        If PostErrorCancel() Then Exit Sub
        frmParticles.SaveFile()
        If Ier Then Exit Sub
        AssignValues()
    End Sub
#End Region
    Private Sub Toolbar1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles Toolbar1.ItemClicked

    End Sub


End Class
