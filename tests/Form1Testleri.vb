Public Class Form1Testleri
    Implements IDisposable

    Public Sub New()
        YeniVeritabani()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub YeniKullaniciSatirAlirVeDersBirGosterilir()
        Dim f As Form1 = Form1Ac("yeni@ornek.com")
        Assert.Equal("Merhaba yeni@ornek.com", f.Label16.Text)
        Assert.Equal(Sorgu("SELECT METIN FROM QKLV WHERE NUM=1"), f.TextBox1.Text)
        Assert.Equal(1L, Sorgu("SELECT COUNT(*) FROM KULLANICI WHERE EMAIL=?", "yeni@ornek.com"))
        Assert.Equal(200, Alan(f, "skn"))
        Assert.True(f.Button20.Enabled)
    End Sub
End Class
