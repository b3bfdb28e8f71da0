' Sets up the device editing form when it loads. It resets the error count, calls CaseBackup(0),
' fills the device, outlet and swale type combos from their name arrays, and selects device 1.
' UpdateCombos then rebuilds the device list and the three outflow combos from the Device array.
' After that, values are assigned, each panel's text boxes are handled, and tips and the help
' topic are set. The swale type combo is filled before UpdateCombos runs because UpdateCombos
' reads its selection.
Partial Friend Class frmDevices
    Inherits System.Windows.Forms.Form

    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents txtSplitTOC As System.Windows.Forms.TextBox
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents txtVoidVolume As System.Windows.Forms.TextBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents txtAquiferTOC As System.Windows.Forms.TextBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents txtRiserOrifCoef As System.Windows.Forms.TextBox
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label63 As System.Windows.Forms.Label

    Private Sub frmDevices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        NErrors = 0
        Call CaseBackup(0)

        'initialize device type combo box
        With CmbDeviceType
            .Items.Clear()
            For i = 0 To 7
                .Items.Add(DeviceType(i))
            Next
        End With

        'initialize outlet type combo box
        With cmbOutletType
            .Items.Clear()
            For i = 0 To 4
                .Items.Add(OutletType(i))
            Next
        End With

        'initialize swale type combo box
        With cmbSwaleType
            .Items.Clear()
            ' The bound is inclusive, so NSwaleTypes + 1 names are added.
            For i = 0 To NSwaleTypes
                .Items.Add(SwaleTypeName(i))
            Next
        End With

        Idev = 1
        If Idev < 1 Then Idev = 1
        ' Both checks leave Idev at 1, so loading always starts on the first listed device.
        If Idev > Ndevices - 1 Then Idev = 1

        Call UpdateCombos()
        Call AssignValues()
        Call HandleTextBoxes(Panel_General)
        Call HandleTextBoxes(Panel_Pond)
        Call HandleTextBoxes(Panel_Infilt)
        Call HandleTextBoxes(Panel_Pipe)
        Call HandleTextBoxes(Panel_Swale)
        Call HandleTextBoxes(Panel_Aquifer)
        Call HandleTextBoxes(Panel_Device)
        Call SetTips(Me)
        hlpTopic = FindHelpTopic(Me)
    End Sub
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Call GetHelpTopic(Me, hlpTopic)
    End Sub
    Public Sub UpdateCombos()
        Dim i As Integer

        ' The flag stays True only while the lists are cleared and refilled.
        UpdatingCombos = True
        lstDeviceSelected.Items.Clear()
        cmbOutflowNormal.Items.Clear()
        cmbOutflowSpillway.Items.Clear()
        cmbOutflowInfilt.Items.Clear()
        ' Entry 0 is labelled "*OUT*" and appears first in each outflow combo, so a combo index
        ' equals the device index.
        Device(0).DLab = "*OUT*"

        For i = 0 To Ndevices
            With Device(i)
                ' Device 0 is left out of the selection list, so a list index is the device index
                ' minus one.
                If i > 0 Then lstDeviceSelected.Items.Add(" " & .DLab)
                cmbOutflowNormal.Items.Add(" " & .DLab)
                cmbOutflowSpillway.Items.Add(" " & .DLab)
                cmbOutflowInfilt.Items.Add(" " & .DLab)
            End With
        Next


        ' With Idev = 1 this selects list item 0, which is Device(1).
        lstDeviceSelected.SelectedIndex = Idev - 1
        ' The Manning's n box and its label are shown only for swale type 0.
        If cmbSwaleType.SelectedIndex = 0 Then
            txtManningsN.Visible = True
            lblManningsN.Visible = True
        Else
            txtManningsN.Visible = False
            lblManningsN.Visible = False
        End If
        UpdatingCombos = False
    End Sub

End Class
