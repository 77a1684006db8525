''' <summary>
''' Tests the derssirala form, which lists the QKLV lines, or the FKLV lines when RadioButton2 is
''' checked. Column 0 of the grid holds the line number and column 1 its text. Button1 swaps the
''' selected line with the one above it and Button2 with the one below, in both the grid and the
''' database. Button3 writes every grid row back. Each test starts from a newly built database, so
''' texts are read with Satir before the action instead of being written into the test.
''' </summary>
Public Class DersSiralaTestleri
    Inherits TemizBaslangic

    ''' <summary>
    ''' Returns the My.Forms default instance. TemizBaslangic disposes it after each test, so the
    ''' next access creates a fresh one.
    ''' </summary>
    Private Shared Function Ac() As derssirala
        Dim f As derssirala = Global.belroro.My.MyProject.Forms.derssirala
        f.Show()
        Return f
    End Function

    ''' <summary>Clicks the text of a grid row, as the user picks the line to move.</summary>
    Private Shared Sub SatiraTikla(ByVal f As derssirala, ByVal satir As Integer)
        ' The current cell and the event's cell point at the same row, so the form sees the same
        ' line whichever of the two it reads.
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(satir).Cells(1)
        Tetikle(f.DataGridView1, "CellClick", New DataGridViewCellEventArgs(1, satir))
    End Sub

    <Fact>
    Public Sub AcilincaQSatirlariFSecilinceFSatirlariYuklenir()
        Dim f As derssirala = Ac()
        ' The script gives 220 lines. The empty new row at the end is not counted, and the number
        ' column reads back as a Long.
        Assert.Equal(220, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        Assert.Equal(1L, f.DataGridView1.Rows(0).Cells(0).Value)
        Assert.Equal(Satir("QKLV", 1), f.DataGridView1.Rows(0).Cells(1).Value)
        Assert.Equal(Satir("QKLV", 220), f.DataGridView1.Rows(219).Cells(1).Value)
        f.RadioButton2.Checked = True
        Assert.Equal(Satir("FKLV", 1), f.DataGridView1.Rows(0).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub YukariSatiriUstundekiyleDegistirirVeForm1YeniSirayiGosterir()
        Dim f As derssirala = Ac()
        Dim bir As String = Satir("QKLV", 1), iki As String = Satir("QKLV", 2)
        SatiraTikla(f, 1)
        Tikla(f.Button1)
        Assert.Equal(iki, f.DataGridView1.Rows(0).Cells(1).Value)
        Assert.Equal(bir, f.DataGridView1.Rows(1).Cells(1).Value)
        Assert.Equal(iki, Satir("QKLV", 1))
        Assert.Equal(bir, Satir("QKLV", 2))
        Assert.Equal(iki, Form1Ac("yeni@ornek.com").TextBox1.Text)
    End Sub

    <Fact>
    Public Sub YukariMetnineTiklanmadanSecilenSatiriTasir()
        Dim f As derssirala = Ac()
        Dim dort As String = Satir("QKLV", 4), bes As String = Satir("QKLV", 5)
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(4).Cells(1)
        Tikla(f.Button1)
        Assert.Equal(bes, Satir("QKLV", 4))
        Assert.Equal(dort, Satir("QKLV", 5))
    End Sub

    <Fact>
    Public Sub AsagiSatiriAltindakiyleDegistirir()
        Dim f As derssirala = Ac()
        Dim on1 As String = Satir("QKLV", 10), on2 As String = Satir("QKLV", 11)
        SatiraTikla(f, 9)
        Tikla(f.Button2)
        Assert.Equal(on2, Satir("QKLV", 10))
        Assert.Equal(on1, Satir("QKLV", 11))
        SatiraTikla(f, 9)
        Tikla(f.Button2)
        Assert.Equal(on1, Satir("QKLV", 10))
        Assert.Equal(on2, Satir("QKLV", 11))
        Tikla(f.Button2)
        Assert.Equal(on2, Satir("QKLV", 12))
    End Sub

    <Fact>
    Public Sub IlkSatirYukariSonSatirAsagiGitmez()
        Dim f As derssirala = Ac()
        Dim ilk As String = Satir("QKLV", 1), uc As String = Satir("QKLV", 3), son As String = Satir("QKLV", 220)
        SatiraTikla(f, 2)
        Tikla(f.Button1)
        Assert.Equal(uc, Satir("QKLV", 2))
        SatiraTikla(f, 0)
        Tikla(f.Button1)
        Assert.Equal(ilk, Satir("QKLV", 1))
        Assert.Equal(Satir("QKLV", 2), f.DataGridView1.Rows(1).Cells(1).Value)
        SatiraTikla(f, 219)
        Tikla(f.Button2)
        Assert.Equal(son, Satir("QKLV", 220))
        Assert.Equal(son, f.DataGridView1.Rows(219).Cells(1).Value)
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(220).Cells(1)
        Tikla(f.Button1)
        Assert.Equal(son, Satir("QKLV", 220))
        Assert.Equal(Satir("QKLV", 219), f.DataGridView1.Rows(218).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub FSeciliykenFKLVSatirlariDegisir()
        Dim f As derssirala = Ac()
        f.RadioButton2.Checked = True
        Dim q1 As String = Satir("QKLV", 1), f1 As String = Satir("FKLV", 1), f2 As String = Satir("FKLV", 2)
        SatiraTikla(f, 0)
        Tikla(f.Button2)
        Assert.Equal(f2, Satir("FKLV", 1))
        Assert.Equal(f1, Satir("FKLV", 2))
        ' With F selected, only the FKLV table changes.
        Assert.Equal(q1, Satir("QKLV", 1))
    End Sub

    <Fact>
    Public Sub Button3TumSatirlariYazarVeIslemTamamDer()
        Dim f As derssirala = Ac()
        f.DataGridView1.Rows(4).Cells(1).Value = "asdf jklş"
        f.DataGridView1.Rows(219).Cells(1).Value = "son satır"
        Assert.Equal("İşlem Tamam", Cevapla("", Sub() Tikla(f.Button3)))
        Assert.Equal("asdf jklş", Satir("QKLV", 5))
        Assert.Equal("son satır", Satir("QKLV", 220))
    End Sub
End Class
