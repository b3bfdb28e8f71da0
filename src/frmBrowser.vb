Option Strict Off
Option Explicit On
''' <summary>
''' Shows the web page or help page whose address the caller puts in BrowserFile before Show.
''' CloseBrowser closes it.
''' </summary>
Public Class frmBrowser

    Private Sub frmBrowser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty address leaves the window blank.
        If BrowserFile = "" Then Exit Sub
        Me.Text = " " & BrowserFile
        Try
            WebBrowser1.Navigate(BrowserFile)
        Catch
            MsgBox("Could not open: " & BrowserFile)
        End Try
    End Sub

End Class
