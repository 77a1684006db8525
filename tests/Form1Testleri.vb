''' <summary>
''' Tests Form1, the typing-lesson form. Showing it asks for an e-mail address, which Form1Ac
''' answers. It then either adds a KULLANICI row or restores the stored lesson, score and settings.
''' Keys go through Yaz and Tus, and the results are read from labels, button visibility and the
''' database, with Label12 as the score and Label8 as the lesson. Every test opens on a newly built
''' database, so each address starts as a new user unless the test first writes its row.
''' </summary>
Public Class Form1Testleri
    Inherits TemizBaslangic

    <Fact>
    Public Sub YeniKullaniciSatirAlirVeDersBirGosterilir()
        Dim f As Form1 = Form1Ac("yeni@ornek.com")
        Assert.Equal("Merhaba yeni@ornek.com", f.Label16.Text)
        Assert.Equal(Satir("QKLV", 1), f.TextBox1.Text)
        Assert.Equal(1L, Sorgu("SELECT COUNT(*) FROM KULLANICI WHERE EMAIL=?", "yeni@ornek.com"))
        Assert.Equal(200, Alan(f, "skn"))
        Assert.True(f.Button20.Enabled)
    End Sub

    <Fact>
    Public Sub BilinenKullaniciKaldigiYerdenDevamEder()
        Form1Ac("ali@ornek.com")
        FormlariKapat()
        ' The stored values are set directly, then the form is opened again with different letter
        ' case. The same row is found and no second row is added. A stored SURE of 2 shows as the
        ' list entry 7.
        Sorgu("UPDATE KULLANICI SET ADINIZ=?, DERS=?, TP=?, QKLAVYE=0, FKLAVYE=1, HATAIZNI=1, SURE=? WHERE EMAIL=?", "Ali", 5, 40, 2, "ali@ornek.com")
        Dim f As Form1 = Form1Ac("Ali@Ornek.com")
        Assert.Equal("Merhaba Ali", f.Label16.Text)
        Assert.Equal(Satir("FKLV", 5), f.TextBox1.Text)
        Assert.Equal("40", f.Label12.Text)
        Assert.True(f.RadioButton2.Checked)
        Assert.True(f.CheckBox2.Checked)
        Assert.False(f.CheckBox4.Checked)
        Assert.Equal("7", f.ListBox1.Text)
        Assert.Equal(1L, Sorgu("SELECT COUNT(*) FROM KULLANICI WHERE EMAIL=?", "ali@ornek.com"))
    End Sub

    <Fact>
    Public Sub DogruSatirPuaniToplamaEklerVeSonrakiSatiraGecer()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        Dim satir1 As String = f.TextBox1.Text
        Yaz(f.TextBox2, satir1)
        Assert.Equal(CStr(satir1.Length), f.Label12.Text)
        Assert.Equal("2", f.Label8.Text)
        Assert.Equal(Satir("QKLV", 2), f.TextBox1.Text)
        Assert.Equal("", f.TextBox2.Text)
        Tetikle(f.Timer1, "Tick")
        ' The tick sets Button14's height to Int(400 - score / 20), and the score here equals the
        ' line length. For example, 40 characters give 398.
        Assert.Equal(Int(400 - satir1.Length / 20), f.Button14.Height)
    End Sub

    <Fact>
    Public Sub YanlisTusKirmiziYaparVeHataSayar()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        Yaz(f.TextBox2, "x")
        ' A wrong key turns the box red, counts one error in Label18 and takes Label10 down by
        ' one. The right key brings Label10 back to 0.
        Assert.Equal(Drawing.Color.Red, f.TextBox2.BackColor)
        Assert.Equal("1", f.Label18.Text)
        Assert.Equal("-1", f.Label10.Text)
        Yaz(f.TextBox2, "a")
        Assert.Equal("0", f.Label10.Text)
    End Sub

    <Fact>
    Public Sub GeriSolVeEnterSatiriOnPuanlaBastanAlirDuzeltmeIzniYoksa()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        ' Without correction permission, each of Backspace, Left and Enter throws away the typed
        ' text and costs 10 points, so the three together give -30. With CheckBox5 checked,
        ' Backspace keeps the text and costs nothing.
        For Each k As Keys In {Keys.Back, Keys.Left, Keys.Return}
            Yaz(f.TextBox2, "aa")
            Tus(f.TextBox2, k)
            Assert.Equal("", f.TextBox2.Text)
        Next
        Assert.Equal("-30", f.Label12.Text)
        f.CheckBox5.Checked = True
        Yaz(f.TextBox2, "aa")
        Tus(f.TextBox2, Keys.Back)
        Assert.Equal("aa", f.TextBox2.Text)
        Assert.Equal("-30", f.Label12.Text)
    End Sub

    <Fact>
    Public Sub DoluAmaYanlisSatirOnPuanlaBastanAlinir()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        ' A line filled to full length with wrong characters is cleared and costs 10 points, and
        ' the lesson stays at 1.
        Yaz(f.TextBox2, New String("x"c, f.TextBox1.Text.Length))
        Assert.Equal("", f.TextBox2.Text)
        Assert.Equal("-10", f.Label12.Text)
        Assert.Equal("1", f.Label8.Text)
    End Sub

    <Fact>
    Public Sub HataKilidiYanlisHarfiTutar()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        f.CheckBox2.Checked = True
        ' With the error lock on, the wrong x is held back, so only the a remains and typing
        ' continues from there.
        Yaz(f.TextBox2, "ax")
        Assert.Equal("a", f.TextBox2.Text)
        Yaz(f.TextBox2, "a")
        Assert.Equal("aa", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub SonSatirdanSonraBirinciSatiraDoner()
        Form1Ac("ali@ornek.com")
        FormlariKapat()
        Sorgu("UPDATE KULLANICI SET DERS=200 WHERE EMAIL=?", "ali@ornek.com")
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        ' Finishing lesson 200 wraps back to lesson 1, even though QKLV holds 220 lines.
        Assert.Equal(Satir("QKLV", 200), f.TextBox1.Text)
        Yaz(f.TextBox2, f.TextBox1.Text)
        Assert.Equal("1", f.Label8.Text)
        Assert.Equal(Satir("QKLV", 1), f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SureGeriSayarVeBitinceSatirBastanAlinir()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        f.ListBox1.SelectedIndex = 0
        Yaz(f.TextBox2, "aa")
        ' The countdown runs from typing, and each tick lowers Label2 by one. Once it runs out
        ' with CheckBox4 checked, the input is cleared and Timer1 stops, and the score then reads
        ' -10.
        Tetikle(f.Timer1, "Tick")
        Assert.Equal("5", f.Label2.Text)
        Tetikle(f.Timer1, "Tick")
        Assert.Equal("4", f.Label2.Text)
        f.CheckBox4.Checked = True
        For i As Integer = 1 To 3
            Tetikle(f.Timer1, "Tick")
        Next
        Assert.Equal("", f.TextBox2.Text)
        Assert.False(f.Timer1.Enabled)
        Yaz(f.TextBox2, "a")
        Assert.Equal("-10", f.Label12.Text)
    End Sub

    <Fact>
    Public Sub ParmakRehberiSiradakiHarfinParmaginiGosterir()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        Yaz(f.TextBox2, "aa")
        Assert.True(f.Button1.Visible, "a: sol serçe")
        Yaz(f.TextBox2, "a")
        Assert.True(f.Button6.Visible, "boşluk: sağ başparmak")
        Assert.False(f.Button1.Visible, "yalnız bir parmak")
        Tus(f.TextBox2, Keys.Back)
        f.TextBox1.Text = "Ğ"
        ' GotFocus is raised so the guide is worked out again for the new target text. A capital Ğ
        ' also needs a Shift button.
        Tetikle(f.TextBox2, "GotFocus")
        Assert.True(f.Button10.Visible And f.Button17.Visible, "Ğ: sağ serçe ve sol Shift")
        f.RadioButton2.Checked = True
        f.TextBox1.Text = "u"
        Tetikle(f.TextBox2, "GotFocus")
        Assert.True(f.Button1.Visible And Not f.Button17.Visible, "F klavyede u: sol serçe")
        f.CheckBox1.Checked = False
        Tikla(f.Button13)
        Assert.False(f.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub AyarlarKaydedilirVeKlavyeDegisinceSatirlarYuklenir()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        Tikla(f.Button12)
        Assert.True(f.Panel3.Visible)
        f.TextBox5.Text = "Ali Veli"
        f.TextBox7.Text = "veli@ornek.com"
        f.TextBox3.Text = "3"
        f.RadioButton2.Checked = True
        f.CheckBox4.Checked = True
        ' Button13 saves the settings panel. The row moves to the new address with the new name
        ' and flags, and lesson 3 is loaded from FKLV.
        Tikla(f.Button13)
        Assert.False(f.Panel3.Visible)
        Assert.Equal(0L, Sorgu("SELECT COUNT(*) FROM KULLANICI WHERE EMAIL=?", "ali@ornek.com"))
        Assert.Equal("Ali Veli", Sorgu("SELECT ADINIZ FROM KULLANICI WHERE EMAIL=?", "veli@ornek.com"))
        Assert.Equal(True, Sorgu("SELECT FKLAVYE FROM KULLANICI WHERE EMAIL=?", "veli@ornek.com"))
        Assert.Equal(True, Sorgu("SELECT BASAAL FROM KULLANICI WHERE EMAIL=?", "veli@ornek.com"))
        Assert.Equal(Satir("FKLV", 3), f.TextBox1.Text)
        Assert.Equal("Ali Veli", f.TextBox5.Text)
    End Sub

    <Fact>
    Public Sub DersVePuanSinirDisindaysaMesajVerir()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        f.TextBox3.Text = "201"
        ' An out-of-range lesson is reset to 1 and an out-of-range score to 10, each with a
        ' message. A score of -10 is accepted with no dialog, so Cevapla returns Nothing.
        Assert.Equal("1-200 arası değer girebilirsiniz", Cevapla("", Sub() Tetikle(f.TextBox3, "LostFocus")))
        Assert.Equal("1", f.TextBox3.Text)
        f.TextBox4.Text = "11"
        Assert.Equal(" Puan Mantıksal sınırlar Dışında", Cevapla("", Sub() Tetikle(f.TextBox4, "LostFocus")))
        Assert.Equal("10", f.TextBox4.Text)
        f.TextBox4.Text = "-10"
        Assert.Null(Cevapla("", Sub() Tetikle(f.TextBox4, "LostFocus")))
    End Sub

    <Fact>
    Public Sub Button15YazilanEpostaninKullanicisiniYukler()
        Form1Ac("ayse@ornek.com")
        FormlariKapat()
        Sorgu("UPDATE KULLANICI SET ADINIZ=?, DERS=? WHERE EMAIL=?", "Ayşe", 7, "ayse@ornek.com")
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        f.TextBox7.Text = "ayse@ornek.com"
        Tikla(f.Button15)
        Assert.Equal("Ayşe", f.TextBox5.Text)
        Assert.Equal(Satir("QKLV", 7), f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub KapatIlerlemeyiKaydederVeVedaEder()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        Yaz(f.TextBox2, f.TextBox1.Text)
        ' Closing saves the lesson reached, so one finished line leaves DERS at 2.
        Assert.Equal("BAŞARILAR DİLERİZ", Cevapla("", Sub() Tikla(f.Button18)))
        Assert.True(f.IsDisposed)
        Assert.Equal(2L, Sorgu("SELECT DERS FROM KULLANICI WHERE EMAIL=?", "ali@ornek.com"))
    End Sub

    <Fact>
    Public Sub YanlisEtkinlestirmeDemodaKalir()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        ' A wrong activation code keeps the demo state: Button20 stays enabled and AYR stays
        ' empty.
        Assert.StartsWith("Etkinleştirme Başarısız", Cevapla("yanlış", Sub() Tikla(f.Button20)))
        Assert.True(f.Button20.Enabled)
        Assert.Equal(0L, Sorgu("SELECT COUNT(*) FROM AYR"))
    End Sub

    <Fact>
    Public Sub CtrlQVeDogruSifreDersSiralamayiAcar()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        ' Character 17 is Ctrl+Q, which shows the password box. A wrong password hides it again
        ' without opening derssirala.
        Tetikle(f.TextBox2, "KeyPress", New KeyPressEventArgs(ChrW(17)))
        Assert.True(f.TextBox6.Visible)
        f.TextBox6.Text = "yanlis"
        Tikla(f.Button21)
        Assert.False(f.TextBox6.Visible)
        Assert.False(Application.OpenForms.OfType(Of derssirala)().Any())
        Tetikle(f.TextBox2, "KeyPress", New KeyPressEventArgs(ChrW(17)))
        f.TextBox6.Text = "YOUR_ADMIN_PASSWORD"
        Tikla(f.Button21)
        Assert.True(Application.OpenForms.OfType(Of derssirala)().Single().Visible)
    End Sub

    <Fact>
    Public Sub MetinCalismasiForm3uAcar()
        Dim f As Form1 = Form1Ac("ali@ornek.com")
        Tikla(f.Button19)
        Assert.True(Application.OpenForms.OfType(Of Form3)().Single().Visible)
    End Sub
End Class
