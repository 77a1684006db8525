''' <summary>
''' Tests Form3, the timed text practice. A SERMETIN text, or a MULAKAT text when RadioButton2 is
''' checked, is shown in RichTextBox1 and typed word by word into RichTextBox2. Each finished word
''' turns green or red and is counted, and the current word is blue. Timer1 counts down the chosen
''' seconds, and at zero the result is shown, added to the grid and stored in KULMETIN.
''' </summary>
Public Class Form3Testleri
    Inherits TemizBaslangic

    ''' <summary>Opens Form3 the way the user does: Form1's "Metin Çalışması" button.</summary>
    Private Shared Function Form3Ac() As Form3
        Dim f1 As Form1 = Form1Ac("ali@ornek.com")
        f1.TextBox5.Text = "Ali"
        Tikla(f1.Button19)
        Return Global.belroro.My.MyProject.Forms.Form3
    End Function

    ''' <summary>
    ''' The selection is saved and restored around the read, so checking a colour leaves the form's
    ''' own selection where it was.
    ''' </summary>
    Private Shared Function Renk(ByVal f As Form3, ByVal bas As Integer, ByVal uz As Integer) As Drawing.Color
        Dim secili As Integer = f.RichTextBox1.SelectionStart, uzunluk As Integer = f.RichTextBox1.SelectionLength
        f.RichTextBox1.Select(bas, uz)
        Renk = f.RichTextBox1.SelectionColor
        f.RichTextBox1.Select(secili, uzunluk)
    End Function

    <Fact>
    Public Sub AcilincaAdiIlkMetniVeUcDakikayiGosterir()
        Dim f As Form3 = Form3Ac()
        Assert.True(f.Visible)
        Assert.Equal("Ali", f.Label22.Text)
        ' Three texts are offered and the default time is 180 seconds. Label6 shows the first word
        ' with its trailing space.
        Assert.Equal({"1", "2", "3"}, f.ListBox1.Items.Cast(Of String)().ToArray())
        Assert.Equal(Satir("SERMETIN", 1), f.RichTextBox1.Text)
        Assert.Equal("180", f.Label2.Text)
        Assert.Equal("Sabah ", f.Label6.Text)
    End Sub

    <Fact>
    Public Sub KelimelerDogruYesilYanlisKirmiziSayilirVeSureBitinceSonucKaydedilir()
        Dim f As Form3 = Form3Ac()
        Assert.Equal(Drawing.Color.Blue, Renk(f, 0, 5))
        Assert.Equal(Drawing.Color.Black, Renk(f, 6, 8))
        Yaz(f.RichTextBox2, "Sabah ")
        Assert.True(f.Timer1.Enabled)
        Yaz(f.RichTextBox2, "erkendn ")
        Assert.Equal("1", f.Label10.Text)
        ' erkendn is a misspelt second word, giving one correct and one wrong word. Characters 15
        ' to 21 are the next word, which is now blue.
        Assert.Equal("1", f.Label18.Text)
        Assert.Equal(Drawing.Color.Green, Renk(f, 0, 5))
        Assert.Equal(Drawing.Color.Red, Renk(f, 6, 8))
        Assert.Equal(Drawing.Color.Blue, Renk(f, 15, 7))
        For i As Integer = 1 To 180
            Tetikle(f.Timer1, "Tick")
        Next
        ' 180 ticks use up the 180 seconds. The row stores text 1, 3 minutes, both counts and
        ' today's date.
        Assert.Equal("0", f.Label2.Text)
        Assert.Equal("180 Saniyede,   Doğru: 1,   Yanlış : 1 Kelime Yazdınız", f.Label19.Text)
        Assert.False(f.RichTextBox2.Enabled)
        Assert.True(f.Button2.Visible)
        Dim sonuc As DataGridViewRow = f.DataGridView1.Rows(0)
        Assert.Equal({"1", "3", "1", "1", CStr(Date.Today)}, sonuc.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray())
        ' The row is stored with the name typed in Form1, Ali, in the EMAIL column.
        Assert.Equal(1L, Sorgu("SELECT COUNT(*) FROM KULMETIN WHERE EMAIL=? AND METINNO=1 AND MSURE=3 AND DOGRU=1 AND YANLIS=1", "Ali"))
        Tikla(f.Button2)
        ' Button2 moves on to the next text, enables input again and resets the time.
        Assert.Equal(1, f.ListBox1.SelectedIndex)
        Assert.Equal(Satir("SERMETIN", 2), f.RichTextBox1.Text)
        Assert.True(f.RichTextBox2.Enabled)
        Assert.Equal("180", f.Label2.Text)
    End Sub

    <Fact>
    Public Sub SonMetindenSonraIlkMetneDoner()
        Dim f As Form3 = Form3Ac()
        f.ListBox1.SelectedIndex = 2
        Tikla(f.Button2)
        Assert.Equal(0, f.ListBox1.SelectedIndex)
        Assert.Equal(Satir("SERMETIN", 1), f.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub MetinDakikaVeMulakatSecilir()
        Dim f As Form3 = Form3Ac()
        f.ListBox1.SelectedIndex = 1
        Tetikle(f.ListBox1, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Equal(Satir("SERMETIN", 2), f.RichTextBox1.Text)
        f.ListBox2.SelectedIndex = 4
        Assert.Equal("300", f.Label2.Text)
        f.RadioButton2.Checked = True
        Assert.Equal(Satir("MULAKAT", 2), f.RichTextBox1.Text)
        Assert.Equal(3, f.ListBox1.Items.Count)
    End Sub

    <Fact>
    Public Sub DakikaVeKucukHarfSecilinceMetinBirKalir()
        Sorgu("INSERT INTO KULMETIN (EMAIL,METINNO,MSURE,DOGRU,YANLIS,TARIH) VALUES (?,1,3,5,0,?)", "veli@ornek.com", CStr(Date.Today))
        Dim f As Form3 = Form3Ac()
        f.ListBox2.SelectedIndex = 0
        f.CheckBox2.Checked = True
        ' With a result row for another address already stored, index 0 and lowercase still leave
        ' text 1, only in lower case.
        Assert.Equal(Satir("SERMETIN", 1).ToLower, f.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SonKelimeDahilHerDogruKelimeSayilir()
        Dim f As Form3 = Form3Ac()
        Dim metin As String = f.RichTextBox1.Text
        Yaz(f.RichTextBox2, metin & " ")
        ' Split on spaces gives the expected word count, so "a b c" gives 3. The last word, closed
        ' by the added space, turns green too.
        Assert.Equal(CStr(metin.Split(" "c).Length), f.Label10.Text)
        Assert.Equal("0", f.Label18.Text)
        Dim son As Integer = metin.LastIndexOf(" ") + 1
        Assert.Equal(Drawing.Color.Green, Renk(f, son, metin.Length - son))
    End Sub

    <Fact>
    Public Sub NoktalamasizKucukHarfVePaneliGizle()
        Dim f As Form3 = Form3Ac()
        f.CheckBox1.Checked = True
        ' CheckBox1 strips punctuation, CheckBox2 lowercases both the text and the current word,
        ' and CheckBox3 hides Panel2.
        Assert.DoesNotContain(".", f.RichTextBox1.Text)
        Assert.DoesNotContain(",", f.RichTextBox1.Text)
        Assert.StartsWith("Sabah erkenden", f.RichTextBox1.Text)
        f.CheckBox2.Checked = True
        Assert.StartsWith("sabah erkenden", f.RichTextBox1.Text)
        Assert.Equal("sabah ", f.Label6.Text)
        f.CheckBox3.Checked = True
        Assert.False(f.Panel2.Visible)
    End Sub

    <Fact>
    Public Sub YanlisEtkinlestirmeUcMetindeKalir()
        Dim f As Form3 = Form3Ac()
        Assert.StartsWith("Etkinleştirme Başarısız", Cevapla("yanlış", Sub() Tikla(f.Button20)))
        f.ListBox2.SelectedIndex = 1
        Assert.Equal(3, f.ListBox1.Items.Count)
        Assert.Equal(0L, Sorgu("SELECT COUNT(*) FROM AYR"))
    End Sub

    <Fact>
    Public Sub VeritabaniGuncelleVeKlavyeGelistirmeButonlari()
        Dim f As Form3 = Form3Ac()
        Tikla(f.Button1)
        Assert.True(Application.OpenForms.OfType(Of derssirala)().Single().Visible)
        Dim f1 As Form1 = Global.belroro.My.MyProject.Forms.Form1
        f1.Hide()
        Tikla(f.Button19)
        Assert.True(f1.Visible)
    End Sub

    <Fact>
    Public Sub MetinKopyalanincaPanoyaOkulunSatiriYazilir()
        Dim f As Form3 = Form3Ac()
        Clipboard.SetText("kopya")
        ' Character 3 is Ctrl+C. The clipboard ends up holding the program's own notice line
        ' instead of the copied word.
        Tetikle(f.RichTextBox1, "KeyPress", New KeyPressEventArgs(ChrW(3)))
        Assert.StartsWith("Telravia Eğitim Kurumları", Clipboard.GetText())
    End Sub
End Class
