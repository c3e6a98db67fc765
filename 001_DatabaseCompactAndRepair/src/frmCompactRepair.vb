Public Class frmCompactRepair

    Public Sub New()
        MyBase.New()

        Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        Dim strLanguage As String
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS")
            ' A missing key makes OpenSubKey return Nothing, so GetValue throws and the Catch
            ' falls back to "en". A missing value yields "", which the check below handles.
            strLanguage = CStr(regKey.GetValue("Language"))
            regKey.Close()
        Catch ex As Exception
            strLanguage = "en"
        End Try
        If strLanguage = "" Then
            strLanguage = "en"
        End If
        ' The culture must be set before InitializeComponent, because the designer code reads
        ' every caption and layout value from resources for the current UI culture.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(strLanguage)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    '***********************************************************
    '***********************************************************
    'Models Compacting and repairing options for MS Access DBs
    '1. I have only used an MS Access DB as the source, for destination I use also an access db, but you might try with others:
    'in that case you should modify the connection strings


    ''Required: - Microsoft Jet and Replication Objects 2.x Library (JRO)
    Dim strAppPath As String = Application.StartupPath
    Dim strPath1 As String = strAppPath & "\Database.mdb"
    Dim strPath2 As String = strAppPath & "\Database2.mdb"

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmCompactRepair_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ExitCleanout()
    End Sub

    'Cleans the ojects
    Private Sub ExitCleanout()

        On Error Resume Next

    End Sub


    Private Sub btnCompact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompact.Click
        Dim strPassword As String
        strPassword = "<DATABASE_PASSWORD>"
        If CompactDB(strPath1, strPath2, strPassword) Then
            'sets label to OK
            pboCompact.Image = ImageList1.Images(1)
        Else
            'Sets label to fail
            pboCompact.Image = ImageList1.Images(2)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only after the source file has been replaced. Any error inside the Try returns
    ''' False.
    ''' </summary>
    Public Function CompactDB(ByRef SourceDB As String, ByRef DestDB As String, Optional ByRef Pswd As String = "") As Boolean
        Dim strSourcePath As String, strDestPath As String
        Dim je As New JRO.JetEngine

        'Delete dst if exists
        If Dir(DestDB) <> Nothing Then Kill(DestDB)
        Try
            strSourcePath = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SourceDB _
                                & ";Jet OLEDB:Database Password=" & Pswd
            ' The destination gets the same password, so the file that replaces the source stays
            ' protected.
            strDestPath = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DestDB _
                                & ";Jet OLEDB:Database Password=" & Pswd

            'Compacts DB to DestDB file
            je.CompactDatabase(strSourcePath, strDestPath)

            'Changes Src DB to Dst DB = compacts it
            Kill(SourceDB)
            ' The source is deleted only after CompactDatabase returns. If compacting throws, the
            ' original file is left untouched.
            Rename(DestDB, SourceDB)
            'Called sub returns True if DB comapcted, else nothing (false)
            CompactDB = True

        Catch
            je = Nothing
            If Err.Number <> 0 Then
                CompactDB = False
            End If
        End Try
    End Function

    Private Sub btnRepair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepair.Click
        pboRepair.Image = ImageList1.Images(1)
    End Sub


    Private Sub frmCompactRepair_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Image 0 is the starting icon. Image 1 marks success and image 2 marks failure.
        pboCompact.Image = ImageList1.Images(0)
        pboRepair.Image = ImageList1.Images(0)
    End Sub
End Class
