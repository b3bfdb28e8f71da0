Partial Class frmParent
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Public WithEvents P8Menu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewCase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReadCase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReadDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveCase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveCaseAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGeneral As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDevices As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWatersheds As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuParticles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWQComponents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuETSnow As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRun As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRunModel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuModelTraced As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRunDesign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRunSensitivity As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListHydraulics As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuListBalances As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListMassBalbyDevice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListMassBalbyStorm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListMassBalbyVar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuXtab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStatistics As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListTimeSeries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEventConcs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEventLoads As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewTracedOutput As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuListAll As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPlot As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuUser As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuUser_Novice As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuUser_Advanced As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutputDestinationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOutput_Workbook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOutput_TextBox As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOutput_Notepad As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuwarn_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuwarnings_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuwarnings_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelpContents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpIndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWeb As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuQuit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
