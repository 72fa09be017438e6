' Example host: stands in for the practice program that opens the screens for a patient, case and visit.
' Usage: ExampleHost.exe complaints PATIENT CASE VISIT [ORIGIN AREA COMPLAINT] | xray VISIT | visits PATIENT CASE
Imports System.Configuration
Imports System.Data.SqlClient
Imports Melralin.Solutions.globals

Public Module Host

    ''' <summary>Opens the two connections the screens use and sets the globals they read.</summary>
    Public Sub OpenConnections()
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(GetType(Host).Assembly.Location)
        Dim connectionString As String = config.ConnectionStrings.ConnectionStrings("practice").ConnectionString
        gDBConnection1 = New SqlConnection(connectionString)
        gDBConnection1.Open()
        gDBConnection2 = New SqlConnection(connectionString)
        gDBConnection2.Open()
        ' The screens write and compare dates in the US form (e.g. "1/1/1800").
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("en-US")
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.DefaultThreadCurrentCulture
        ' The practice program's settings, one appSettings key each, named after the global.
        Dim settings As KeyValueConfigurationCollection = config.AppSettings.Settings
        gSystemReadOnly = CBool(settings("SystemReadOnly").Value)
        gSortCustomComplaints = CBool(settings("SortCustomComplaints").Value)
        gPMPVersion = CBool(settings("PMPVersion").Value)
        gEraseScreenAllowed = CBool(settings("EraseScreenAllowed").Value)
        gExpandNotesText = CBool(settings("ExpandNotesText").Value)
        gTimeOffset = CInt(settings("TimeOffset").Value)
        gCheckedColor1 = Color.LightGreen
        gCheckedColor2 = Color.Gold
        gCheckedColor3 = Color.Salmon
    End Sub

    ''' <summary>Creates the screen that the command line names, with the ids given there.</summary>
    Public Function CreateScreen(ByVal args() As String) As Form
        Dim ids() As Integer = Array.ConvertAll(args.Skip(1).ToArray(), Function(s) CInt(s))
        Select Case args(0).ToLower()
            Case "complaints"
                If ids.Length = 3 Then Return New ComplaintsBuilder.Complaints(ids(0), ids(1), ids(2), 1, 0, 0)
                Return New ComplaintsBuilder.Complaints(ids(0), ids(1), ids(2), ids(3), ids(4), ids(5))
            Case "xray"
                Return New ComplaintsBuilder.XrayAssist(ids(0))
            Case "visits"
                Return New ComplaintsBuilder.SelectVisit(ids(0), ids(1))
        End Select
        Throw New ArgumentException("Unknown screen: " & args(0))
    End Function

    Public Sub Main(ByVal args() As String)
        OpenConnections()
        Dim screen As Form = CreateScreen(args)
        Application.Run(screen)
        If TypeOf screen Is ComplaintsBuilder.SelectVisit Then Console.WriteLine(gLastCopyVisitId)
    End Sub

End Module
