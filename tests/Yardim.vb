Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh database from the shipped script, events raised through the controls'
''' own On... methods, and an answer for the next modal InputBox or MsgBox.
''' </summary>
Public Module Yardim
    Public ReadOnly Bagcum As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\app_data\ozbimonparmak.mdb"

    ''' <summary>Deletes the database so that the stand-in builds it again from the script.</summary>
    Public Sub YeniVeritabani()
        File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "app_data", "ozbimonparmak.mdb"))
    End Sub

    Public Function Sorgu(ByVal sql As String, ParamArray degerler As Object()) As Object
        Dim bag As New OleDbConnection(Bagcum)
        bag.Open()
        Dim komut As New OleDbCommand(sql, bag)
        For Each d As Object In degerler
            komut.Parameters.AddWithValue("", d)
        Next
        Try
            Return komut.ExecuteScalar()
        Finally
            bag.Close()
        End Try
    End Function

    Public Function Satir(ByVal tablo As String, ByVal num As Integer) As String
        Return CStr(Sorgu("SELECT METIN FROM " & tablo & " WHERE NUM=?", num))
    End Function

    Public Function Alan(ByVal nesne As Object, ByVal ad As String) As Object
        Return nesne.GetType().GetField(ad, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(nesne)
    End Function

    ''' <summary>Raises an event the way the control itself does, through its OnXxx method.</summary>
    Public Sub Tetikle(ByVal kontrol As Object, ByVal olay As String, Optional ByVal e As EventArgs = Nothing)
        Dim t As Type = kontrol.GetType()
        Dim m As MethodInfo = Nothing
        Do While m Is Nothing
            m = t.GetMethod("On" & olay, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        Loop
        m.Invoke(kontrol, New Object() {If(e, EventArgs.Empty)})
    End Sub

    Public Sub Tikla(ByVal kontrol As Control)
        Tetikle(kontrol, "Click")
    End Sub

    ''' <summary>Types into a text box as a key does: KeyDown, KeyPress, the character unless it is held back, KeyUp.</summary>
    Public Sub Yaz(ByVal kutu As TextBoxBase, ByVal metin As String)
        For Each c As Char In metin
            Tetikle(kutu, "KeyDown", New KeyEventArgs(Keys.None))
            Dim e As New KeyPressEventArgs(c)
            Tetikle(kutu, "KeyPress", e)
            If Not e.Handled AndAlso Not kutu.ReadOnly Then kutu.Text &= c
            Tetikle(kutu, "KeyUp", New KeyEventArgs(Keys.None))
        Next
    End Sub

    Public Sub Tus(ByVal kutu As TextBoxBase, ByVal tus As Keys)
        Tetikle(kutu, "KeyDown", New KeyEventArgs(tus))
        Tetikle(kutu, "KeyUp", New KeyEventArgs(tus))
    End Sub

    ''' <summary>
    ''' Runs the action; each modal dialog it opens gets the answer typed and OK pressed.
    ''' Returns the text that the last dialog showed.
    ''' </summary>
    Public Function Cevapla(ByVal cevap As String, ByVal islem As Action) As String
        Dim acik As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim gosterilen As String = Nothing
        Dim zaman As New Timer With {.Interval = 50}
        AddHandler zaman.Tick,
            Sub()
                Dim pencere As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) Not acik.Contains(f) AndAlso f.Modal)
                If pencere Is Nothing Then Return
                acik.Add(pencere)
                Dim yazi As FieldInfo = pencere.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                gosterilen = If(yazi IsNot Nothing, CStr(yazi.GetValue(pencere)), String.Join(" ", pencere.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                For Each kutu As TextBox In pencere.Controls.OfType(Of TextBox)()
                    kutu.Text = cevap
                Next
                pencere.DialogResult = DialogResult.OK
            End Sub
        zaman.Start()
        Try
            islem()
        Finally
            zaman.Dispose()
        End Try
        Return gosterilen
    End Function

    Public Sub FormlariKapat()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>Starts Form1 as the program does, answering its e-mail prompt.</summary>
    Public Function Form1Ac(ByVal mail As String) As Form1
        Dim f As Form1 = Global.belroro.My.MyProject.Forms.Form1
        Cevapla(mail, AddressOf f.Show)
        Return f
    End Function
End Module

''' <summary>Each test starts from the shipped database and closes the forms it opened.</summary>
Public MustInherit Class TemizBaslangic
    Implements IDisposable

    Protected Sub New()
        YeniVeritabani()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FormlariKapat()
    End Sub
End Class
