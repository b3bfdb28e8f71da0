''' <summary>
''' About dialog that closes itself once it loses focus, showing frmParent's splash picture again.
''' Its buttons open the web site in frmBrowser through the shared BrowserFile, or open help pages
''' through GetHelpTopic.
''' </summary>
Public Class frmAbout


    ''' <summary>
    ''' Losing focus to any window counts as dismissing the dialog, so the splash picture is made
    ''' visible again before the form closes.
    ''' </summary>
    Private Sub frmAbout_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        frmParent.pctSplash.Visible = True
        Me.Close()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnWeb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWebSite.Click
        BrowserFile = "http://www.pondmodel.example/p8/index.htm"
        frmBrowser.Show()

    End Sub

    Private Sub btnDisclaimer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisclaimer.Click
        GetHelpTopic(Me, "disclaimer.htm")
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        GetHelpTopic(Me, "introduction.htm")
    End Sub


End Class
