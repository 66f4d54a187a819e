''' <summary>
''' Checks the grade and promotion-status lookups: codes match case-insensitively, empty or Nothing
''' codes give an empty string, and unknown codes give Nothing.
''' </summary>
Public Class ModGlobalTests
    <Fact>
    Public Sub KodeNilaiDanStatusDikenaliTanpaMelihatHurufBesarKecil()
        Assert.Equal("B+", NilaiAngka("b+"))
        Assert.Equal("3", NilaiDeskripsi("3"))
        Assert.Equal("TNK", StatusNaik("tnk"))
    End Sub

    <Fact>
    Public Sub KodeKosongMenjadiStringKosongDanKodeAsingTidakDitemukan()
        Assert.Equal("", NilaiAngka(""))
        Assert.Equal("", StatusNaik(Nothing))
        Assert.Null(NilaiAngka("E"))
        Assert.Null(NilaiDeskripsi("5"))
    End Sub
End Class
