''' <summary>
''' Drives the login and backup forms against a fresh database for each test, clicking their buttons
''' and then reading the shared my* globals and the recorded message texts. SekolahTerdaftar inserts
''' one school row whose field1 holds the hashed password. It then opens the login form prefilled
''' with that row's NSM, year and semester, so each login test only sets the password and clicks. A
''' separate test starts the built executable from an unrelated working folder.
''' </summary>
Public Class StartTests
    Private Function SekolahTerdaftar() As FrmLogin
        ' BasisDataBaru also clears the my* globals and the message log, so every test starts from
        ' empty state.
        BasisDataBaru()
        Baris("INSERT INTO ma_umum (nss_baru, npsn, nama_ma, alamat, propinsi, kabupaten, kecamatan, field1, field3) VALUES (?,?,?,?,?,?,?,?,?)",
              "131232010001", "20212223", "MA Contoh", "Jl. Mawar 1", "JAWA BARAT", "BANDUNG", "CIMAHI", New DataUmum.MD5Class().GetMd5Hash("rahasia"), "Lembaga Baru")
        Dim f As New FrmLogin
        f.Show()
        f.txtNSM.Text = "131232010001"
        f.cboTahun.Text = "2026/2027" : f.cboSemester.Text = "Genap"
        Return f
    End Function

    <Fact>
    Public Sub MasukDenganPasswordBenarMengisiDataMadrasah()
        Dim f As FrmLogin = SekolahTerdaftar()
        f.txtPassword.Text = "rahasia"
        f.btnMasuk.PerformClick()
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("131232010001", myID)
        Assert.Equal("20212223", myNPSN)
        Assert.Equal("MA Contoh", myNama)
        Assert.Equal("CIMAHI", myKecamatan)
        Assert.Equal("2026/2027", myPendataanTahun)
        Assert.Equal("Genap", myPendataanSemester)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DimulaiDariFolderLainMasihBerjalan()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "raport-cwd-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(Application.StartupPath, "Raport.exe") & """") With {.WorkingDirectory = folder, .UseShellExecute = False}
        Using p As Diagnostics.Process = Diagnostics.Process.Start(info)
            ' A run that is still alive after eight seconds counts as success, and an early exit
            ' means startup failed in that folder, so the assertion expects the wait to time out.
            Dim berhenti As Boolean = p.WaitForExit(8000)
            If Not berhenti Then p.Kill()
            Assert.False(berhenti)
        End Using
        IO.Directory.Delete(folder)
    End Sub

    <Fact>
    Public Sub PasswordSalahDitolak()
        Dim f As FrmLogin = SekolahTerdaftar()
        f.txtPassword.Text = "salah"
        f.btnMasuk.PerformClick()
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        Assert.Equal("", myID)
        Assert.Contains(Pesan, Function(p) p.Contains("Password salah"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub BackupMenyalinBasisData()
        Dim fileDb As String = BasisDataBaru()
        myID = "131232010001"
        Baris("INSERT INTO ma_umum (nss_baru) VALUES (?)", myID)
        Dim tujuan As String = IO.Path.Combine(IO.Path.GetDirectoryName(fileDb), "backup")
        IO.Directory.CreateDirectory(tujuan)
        Dim f As New EksportFile
        f.Show()
        f.txtFolder.Text = tujuan
        f.btnBackup.PerformClick()
        ' The expected copy is named after the school ID plus today's date in yyyyMMdd form, with
        ' an .mdb extension.
        Dim salinan As String = IO.Path.Combine(tujuan, myID & "_" & Format(Now, "yyyyMMdd") & ".mdb")
        Assert.True(IO.File.Exists(salinan))
        Assert.Equal(IO.File.ReadAllBytes(fileDb), IO.File.ReadAllBytes(salinan))
        Assert.Contains(Pesan, Function(p) p.Contains(salinan))
        f.Dispose()
    End Sub
End Class
