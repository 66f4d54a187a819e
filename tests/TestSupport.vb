Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh database for each test, made from src/database/raport.sql, and a closer
''' for the program's message boxes that records their text and gives the queued answers.
''' </summary>
Public Module TestSupport
    Public Pesan As New List(Of String)
    Public Jawaban As New Queue(Of DialogResult)
    Private WithEvents Penutup As Timer
    Public FileDb As String

    Public Function BasisDataBaru() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "raport-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "database", "raport.sql"), Path.Combine(folder, "raport.sql"))
        FileDb = Path.Combine(folder, "raport.mdb")
        MyconnStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FileDb & ";Jet OLEDB:Database Password=x;"
        myID = "" : myNPSN = "" : myNama = "" : myAlamat = "" : myProvinsi = "" : myKabupaten = "" : myKecamatan = ""
        myPendataanTahun = "" : myPendataanSemester = ""
        CekStatus("SELECT nss_baru FROM ma_umum", "nss_baru") ' the program's own connection makes the file
        TutupPesan()
        Return FileDb
    End Function

    ''' <summary>Closes every message box the program shows from now on in this thread.</summary>
    Public Sub TutupPesan()
        Pesan.Clear() : Jawaban.Clear()
        If Penutup Is Nothing Then
            Penutup = New Timer With {.Interval = 50}
            Penutup.Start()
        End If
    End Sub

    Private Sub Penutup_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Penutup.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim teks As New List(Of String) From {f.Text}
                For Each fi As FieldInfo In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                    If fi.FieldType Is GetType(String) AndAlso fi.GetValue(f) IsNot Nothing Then teks.Add(CStr(fi.GetValue(f)))
                Next
                Pesan.Add(String.Join(" | ", teks))
                f.DialogResult = If(Jawaban.Count > 0, Jawaban.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>Rows of a query on the test database.</summary>
    Public Function Baris(ByVal sql As String, ParamArray nilai() As Object) As DataTable
        Dim tabel As New DataTable
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & FileDb)
            conn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, conn)
                For Each v As Object In nilai
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = v})
                Next
                Using reader = cmd.ExecuteReader()
                    tabel.Load(reader)
                End Using
            End Using
        End Using
        Return tabel
    End Function
End Module
