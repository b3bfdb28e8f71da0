Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Module modMain
    ''' <summary>
    ''' The official version name, should be updated for each release
    ''' </summary>
    Public Const ThisVersion As String = "Version 3.5"
    ''' <summary>
    ''' Kept in step with ThisVersion as a number for comparisons.
    ''' </summary>
    Public Const ThisVersionNumber As Double = 3.5
    Public Const ReleaseDate As String = "April 1, 2015"
    Public Const ExpirationDate As Date = #2/28/2149#

    Public Directory As String
    Public UserDirectory As String ' for save case as
    ''' <summary>
    ''' Ends with a separator so that file names such as DefaultFile can be joined to it directly.
    ''' The environment variable P8_WORKDIR, where it is set, names another folder in its place.
    ''' </summary>
    Public ReadOnly WorkDirectory As String = If(Environ("P8_WORKDIR") = "", "C:\P8_UserFiles\", Environ("P8_WORKDIR").TrimEnd("\"c, "/"c) & IO.Path.DirectorySeparatorChar)
    ''' <summary>
    ''' Appended directly to the application folder path, so it begins with a separator.
    ''' </summary>
    Public Const InstallDirectory As String = "\P8_InstallFiles\"
    Public Const P8WebSite As String = "http://www.p8-model.example/p8/index.htm"
    Public Const P8WebHelp As String = "http://www.p8-model.example/p8/v35/webhelp/p8HelpWebMain.html"
    Public Const P8WebSplash As String = "http://www.p8-model.example/p8/v35/webhelp/splash.htm"

    Public Const HelpFile As String = "p8help.chm"
    Public Const AccessFile As String = "P8.mdb"
    Public Const P8Icon As String = "p8.ico"

    Public Const P8ExtensionCase As String = "*.p8c"
    Public Const P8ExtensionParticle As String = "*.p8p"
    Public Const P8ExtensionPrecipitation As String = "*.pcp"
    Public Const P8ExtensionTemperature As String = "*.tem"
    Public Const P8ExtensionDOSVersionCase As String = "*.cas"

    Public Const BackupFile As String = "P8_backup.p8b"
    Public Const DefaultFile As String = "P8_default.p8c"
    Public Const DemoFile As String = "P8_demo.p8c"

    Public Const P8TemplateBook As String = "p8.xlam"
    Public Const ClearTemplateSheet As Boolean = True
    Public Const P8OutputBook As String = "p8_output.xlsm"
    Public Const P8PlotBook As String = "p8_charts.xlsm"
    Public Const DefaultParticleFile As String = "P8_default.p8p"
    Public Const P8SSHCalibrationFile As String = "P8_SSH_Watersheds.xls"

    '   True if plotting is enabled
    Public Const PlotIsEnabled As Boolean = True

    Public Const ShowInputGrid As Boolean = False
    Public Const DebugRead As Boolean = False

    Public RemovalOption As Integer = 0
    Public BrowserFile As String ' name of extension used to store preferred browsers

    Public OutputMode As Integer = 0    ' 0 for using main output sheet, 1 for any other sheet

    Public IsStartingUp As Boolean

    Public Const WatershedImportTitle As String = "P8-V3.X"

    Public ErrTxt As String ' text for internal use

    Public NoviceUser As Boolean ' TRUE for default when novice users are used
    Public ShowWarnings As Boolean

    ''' <summary>
    ''' True signals a failure. StartUp sets it and checks it after each stage.
    ''' </summary>
    Public Ier As Boolean ' 0 if ok; .ne.0 otherwise
    Public HasRun As Boolean ' 0 if model has not been run; 1 if has been run

    ' spreadsheet output names
    Public Ichoice As Short

    Public OutputSheet As String ' sheet name used to centralize output if OutputMode = 1

    Public Ndev As Integer
    Public Nwat As Integer

    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public Const NDeviceTypes As Integer = 7
    ''' <summary>
    ''' NDeviceTypes is the highest index, not the count. There are eight names, from 0 ("NONE") to
    ''' 7.
    ''' </summary>
    Public DeviceType() As String = {"NONE", "POND", "INF_BASIN", "SWALE", "GENERAL", "PIPE", "SPLITTER", "AQUIFER"}
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public Const NOutletTypes As Integer = 4
    ''' <summary>
    ''' NOutletTypes is likewise the highest index, covering five names from 0 to 4.
    ''' </summary>
    Public OutletType() As String = {"NONE", "ORIFICE", "WEIR", "RISER", "FIXED_T"}

    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public W(20) As Double

    Public SedimentDensity As Double = 1.0 ' for converting sed. decay mass to volume

    Public TSSvar As Integer
    Public SensitMode As Boolean = False

    Public Const Nterms As Integer = 15 ' # of statistic terms to save cumulative stats
    Public Const Nin As Integer = 1 ' # of input terms
    Public Const Nout As Integer = 2 ' # of output terms
    ' input output files
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public Efile() As String = {"Warnings.PRN", "Debug.PRN", "Climate.PRN", "Events.PRN", "Event2.PRN"}

    Public Const MinPreciP As Double = 0.05
    Public Const Noutlet As Integer = 3 '   # of output data outlets
    Public Const Snfaci As Double = 1.0
    Public Const Snfacp As Double = 1.0
    Public Const Iamcopt As Integer = 1
    Public Const ConcZero As Double = 0.001
    Public Const RcBreakpointDefault As Double = 0.8 '   Default volumetric runoff coefficient breakpoint
    Public Const ScourVelocity As Double = 2.0
    Public Const VmiN As Double = 0.000001
    Public Const Zmin As Double = 0.01
    Public Const WetDef As Double = 0.0833 '   (drains from unit area in one hour) - used to compute t2-t1
    Public Const LoadConvert As Double = 2.718 '   Load conversion factor
    Public Const FlowConvert As Double = 12.1 '   Flow conversion factor
    Public Const TextFontSize As Integer = 8 '   Font size of texts

    Public Const MaxDevices As Integer = 75 ' maximum number of devices in system
    Public Const MaxWatersheds As Integer = 250 ' maximum number of watersheds
    Public Const MaxParticles As Integer = 5 '   maximum number of particle types
    '        currently includes TSS, TN, TKN, TP, ortho_P, Cu, Pb, Zn, DEHP, PAH's
    Public Const MaxComponents As Integer = 10 ' maximum number of components
    Public Const NeMax As Integer = 12
    Public Const RoundPrecision As Integer = 6

    ''' <summary>
    ''' The value 10 is taken from MaxComponents and matches the Mlab entry "10 surface outflow", as
    ''' InflowTerm 9 matches "09 total inflow". Changing MaxComponents moves this term.
    ''' </summary>
    Public OutflowTerm As Integer = P8.modMain.MaxComponents
    Public InflowTerm As Integer = 9
    Public Const MaxDays As Integer = 36600
    Public Const MaxStorms As Integer = 10000
    Public Const MaxTracedRecords As Integer = 36600
    Public Const MaxExcelRows As Long = 800000
    ''' <summary>
    ''' Module fields are initialised in declaration order, so OutflowTerm must stay above this
    ''' line. This also takes only its starting value; a later assignment to OutflowTerm is not
    ''' followed here, in TraceTerm or in SelectOneTerm.
    ''' </summary>
    Public DefaultSelectedTerm As Integer = OutflowTerm
    Public DefaultSelectedVariable As String = "TSS" ' ALK TSS TP TN DO Temperature
    Public TraceWindow As Boolean = False ' set to true to show detailed trace window for this watershed
    Public TraceTerm() As Integer = {0, InflowTerm, OutflowTerm}
    Public TraceZeros As Boolean = True
    Public TracedRecords As Integer '# of traced records after reading file
    Public TraceStep As Integer = 0 ' # of minutes between trace data when participating
    Public SelectOneTerm As Integer = P8.modMain.OutflowTerm
    Public SensitivityMode As Boolean = False
    Public Facs As Double = 1.0

    Public Const Nda As Integer = 80
    Public Const Nwa As Integer = 255
    Public ErrorMessages As String

    ' none if no statistics are desired
    ' total inflow (ac-ft)
    ' total outflow (ac-ft)
    '   average inflow (cfs)
    '   average outflow (cfs)
    '   maximum inflow pk (cfs)
    '   maximum outflow pk (cfs)
    ' min stage (ft)
    '   max stage (ft)
    '   max velocity (ft/sec)
    '   wet time as fraction of total time
    '   mass balance errors (ac-ft)
    ' mass balance errors as percent of inflow
    ' max surface area
    '    average total load per storm
    '    max total load per storm
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public HydroVar() As String = {"None", "Total Inflow", "Total Outflow", "Mean Inflow", "Mean Outflow", "Max Inflow", "Max Outflow", "Min Elev", "Max Elev", "Max Velocity", "Wet Period", "WtrBal Error", "WtrBal Error%", "Max Area", "Mean Hyd Load", "Max Hyd Load", "Sed Rate Mass", "Sed Rate Vol", "Sed Rate Depth", "Max Volume", "Direct Watershed", "Unit Runoff"}
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public HydroUnits() As String = {"None", "ac-ft", "ac-ft", "cfs", "cfs", "cfs", "cfs", "ft", "ft", "ft/sec", "%", "ac-ft", "%", "acres", "in/day", "in/hr", "tons/ac-yr", "yd3/yr", "in/yr", "ac-ft", "acres", "inches/yr"}

    ''' <summary>
    ''' NeMax is the highest index of CSName, which has 13 names from 0 to 12.
    ''' </summary>
    Public Ncs As Integer = P8.modMain.NeMax
    '    statistics different from none
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public CSName() As String = {"None", "Count", "FWM", "Mean", "CV", "Min", "Max", "Freq>A", "Freq>B", "Freq>C", "A ppm", "B ppm", "C ppm"}

    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public Mlab() As String = {"00 nothing", "01 watershed inflows", "02 upstream device", "03 infiltrate", "04 exfiltrate", "05 filtered", "06 normal outlet", "07 spillway outlet", "08 sedimen + decay", "09 total inflow", "10 surface outflow", "11 groundw outflow", "12 total outflow", "13 total trapped", "14 storage increase", "15 mass balance check", "MASS-BALANCE TERM"}
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public TermHasConc() As Boolean = {False, True, True, True, True, False, True, True, False, True, True, True, True, False, False, False}

    ' # of statistic instances
    Public Nut As Integer = 9
    '   Statistic terms (J'term)
    Public Jut() As Integer = {0, 1, 2, 3, 6, 7, 8, 13, 14, 15}
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public TermUsed(15) As Boolean
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public IuTerm(15) As Integer ' index number of term in iu array
    Public NuTerms As Integer ' total number of output terms
    '   Device mapping data

    '   total number of devices
    Public NdevM As Integer
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public IdevM(P8.modMain.MaxDevices) As Integer
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public IdevMInv(P8.modMain.MaxDevices) As Integer ' inverse of iDevM
    '   Watershed mapping data

    '   total number of watersheds
    Public NwatM As Integer
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public IwatM(P8.modMain.MaxWatersheds) As Integer
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public IwatMInv(P8.modMain.MaxWatersheds) As Integer ' inverse of iwatM

    ' outlet label
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public Outlab() As String = {"nothing", "infiltration", "normal outlet", "spillway", "normal+spillway", "DEVICE OUTLET"}
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public SwaleTypeName() As String = {"Constant n", "Claytor & Schuler", "Retardance A (High)", "Retardance B", "Retardance C", "Retardance D", "Retardance E (Low)", "Kadlec Dense Marsh", "Kadlec Sparse Marsh"}
    ''' <summary>
    ''' The highest index of SwaleTypeName, which has nine names from 0 to 8. It is held as text,
    ''' not as a number.
    ''' </summary>
    Public NSwaleTypes As String = CStr(8)
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public Idind(P8.modMain.Nda) As Integer ' downstream device indices
    'UPGRADE_WARNING: Array has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
    Public Iwind(P8.modMain.Nwa) As Integer ' downstream watershed indices
    Public IdZero As Integer ' ID number for pervious transport
    Public Dryinit As Double ' initial dry storage volume for all devices
    Public Tsim As Double ' total simulation time in minutes
    Public Nstat As Integer ' number of statistic instances
    Public Imin As Integer ' minimum key struture
    Public Idev As Integer ' index ID #
    Public Iwat As Integer ' watershed/PCS number
    Public NWet As Integer ' number of wet periods
    Public Nint As Integer ' number of time intervals
    Public Nlag As Integer ' percentage if warmup time
    Public Nwarm As Integer ' Offset for detecting events
    Public Keep As Integer ' If >0 then only store events with more than # of minutes apart
    Public Nstorm As Integer ' number of storms read or generated
    Public Ntrace As Integer ' total number of traced records read
    Public Iyr As Integer ' if > 1, then a continuous record that may span across years
    Public Imo As Integer
    Public Ida As Integer
    Public Ihr As Integer

    Public Function GetUserName() As String
        If TypeOf My.User.CurrentPrincipal Is System.Security.Principal.WindowsPrincipal Then
            Dim NameParts() As String = Split(My.User.Name, "\")
            Dim UserName As String = NameParts(1)
            Return UserName
        Else
            Return My.User.Name
        End If
    End Function

    Public Sub InstallFiles()
        ' Holds the application folder only while files are copied. StartUp then switches it to
        ' WorkDirectory.
        Directory = My.Application.Info.DirectoryPath
        ' The whole install folder is copied, and files with the same name in the working folder
        ' are overwritten on every start. If the install folder is absent, nothing is copied and
        ' no error is raised.
        If modUtilities.PathExists(Directory & InstallDirectory) Then My.Computer.FileSystem.CopyDirectory(Directory & InstallDirectory, WorkDirectory, True)
    End Sub

    Public Sub StartUp()
        Dim Processes() As Process = Process.GetProcessesByName("P8")
        ' GetProcessesByName includes this process, so a count above one means another copy is
        ' already running; Ier is set and nothing else starts.
        If Processes.Length > 1 Then
            Ier = True
        Else
            ' Files must be installed before the working folder is entered and the default case is
            ' read from it.
            InstallFiles()
            HasRun = False
            TraceStep = 0
            Directory = WorkDirectory
            ' Later relative file names resolve against the working folder.
            ChDir(Directory)
            ' Cleared here so that the check after LoadExcel reflects only the Excel start.
            Ier = False
            ' Existing workbook and application references are dropped before any leftover Excel
            ' is shut down and a new one is loaded.
            modExcel.XlApp = Nothing
            modExcel.Wko = Nothing
            modExcel.Wkc = Nothing
            modExcel.Wkb = Nothing
            modExcel.KillExcelP8()
            modExcel.CleanUp()
            modExcel.LoadExcel()
            If Ier Then
                MsgBox("Could not start excel.", MsgBoxStyle.OkOnly)
                modExcel.CleanUp()
            Else
                ' Marks every output term as used before the default case is read.
                VariousStartupStuff()
                Try
                    P8Case.RestoringBackup = False
                    ' Directory now ends with a separator, so the default case is read from the
                    ' working folder.
                    P8Case.CaseRead(Directory & DefaultFile)
                    If Not Ier Then
                        ' The save folder starts at the working folder only when the default case
                        ' was read without error.
                        UserDirectory = Directory
                        My.Forms.frmParent.UpdateMenu()
                        modUtilities.Status("Ready")
                    End If
                Catch ex As Exception
                    ' Any exception while reading the default case or updating the menu counts as
                    ' a failed start.
                    Ier = True
                End Try
                If Not Ier Then
                    Exit Sub
                End If
                ' Reached only when the case read failed; the message is shown and Excel is
                ' released.
                Ier = True
                MsgBox("P8 Could Not Start - Check Installation", MsgBoxStyle.OkOnly)
                modExcel.CleanUp()
            End If
        End If
    End Sub

    Public Sub VariousStartupStuff()
        Dim I As Integer
        ' Runs 0 to Nterms, 16 slots, which fills all of TermUsed(15). Raising Nterms above 15
        ' would run past the end of that array.
        For I = 0 To Nterms
            TermUsed(I) = True
        Next I
    End Sub

End Module
