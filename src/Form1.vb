''' <summary>
''' Runs a touch-typing drill: practice lines are read from an Access database into the yaz array,
''' the current line b is shown in TextBox1, and each key typed into TextBox2 is checked against the
''' next expected character while a virtual keyboard lights the finger to use. Form1_Load calls
''' kulbul (find or create the user row for the entered e-mail), panelkontrol, etkin (decides skn,
''' how many lines may be used) and then verioku, which needs skn already set. Shared fields carry
''' the drill between events: kn is the position inside the line, pu the score of the line, tp the
''' total score and r the Timer1 tick count. Settings go back to the KULLANICI table through ayarla,
''' and the activation state is kept in the AYR table under a key built from characters of the
''' network adapter's MAC address.
''' </summary>
Public Class Form1
    Dim mail As String
    ''' <summary>
    ''' Lines are stored from index 1 up to skn and index 0 stays unused, so skn has to stay at or
    ''' below 4000.
    ''' </summary>
    Dim yaz(4000) As String
    Dim r, s As Integer     ' r ve s değişkenleri sayaç için kullanılır
    ''' <summary>
    ''' Number of the line being practised, 1-based; it is loaded from and saved to the DERS column
    ''' and wraps back to 1 after skn.
    ''' </summary>
    Dim b As Integer = 1
    ''' <summary>
    ''' Count of correctly typed characters in the current line, so Mid(TextBox1.Text, kn + 1, 1) is
    ''' the character expected next.
    ''' </summary>
    Dim kn As Integer = 0
    Dim bektus As String       'bizim yazı kutucuğuna bastığımız harf
    Dim p As Integer           'bektusun sanal klavyedeki yerini gösteren kod numarası
    Dim sontus As String       'bizim yazıda bir önceki bastığımız harf
    Dim pu As Integer = 0       'her bir cevap sonundaki puan
    Dim tp As Integer = 0       'toplam puan
    Dim YK As Integer = 0     ' panel 3 deki yeni kullanıcı  var micontrolü ==0  yok==1
    Dim el As String          'sol mu sağ mı el Parmak kuralı ile çalışma için
    Dim bagcum As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\app_data\ozbimonparmak.mdb" 'Veri tabanı bağlantı yolu
    Dim bag As New OleDb.OleDbConnection(bagcum)                                      'OleDbConnection tipinde değişken
    Dim komut As New OleDb.OleDbCommand     'OleDbCommand tipinde değişken
    Dim sorgu As String                       'SQL sorguları için kullanılacak string değişkenini tanımlıyoruz.
    Dim bir, hs, hr As String
    Dim metin As String
    ''' <summary>
    ''' Number of usable lines: etkin sets it to 200, or to MAX(NUM) of the layout's table when an
    ''' activation row exists; verioku, kontrol and the TextBox3 check all use it as the upper
    ''' bound.
    ''' </summary>
    Dim skn As Integer
    Dim et As Integer
    Dim ma, tr As String
    Dim ma1, tr1 As String
    Dim sf As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On screens wider than 1024 pixels the form takes the full width and the browser grows by
        ' the extra width, e.g. a 1366 pixel screen adds 342 pixels to it.
        If Screen.PrimaryScreen.Bounds.Width > 1024 Then
            Me.Width = Screen.PrimaryScreen.Bounds.Width
            WebBrowser1.Width = WebBrowser1.Width + Screen.PrimaryScreen.Bounds.Width - 1024
        End If
        Timer1.Enabled = False
        TextBox2.Select()
        Panel3.Visible = False
        RadioButton1.Checked = True
        CheckBox1.Checked = True


        mail = InputBox("E-Mail Adresinizi veye Kullanıcı Adını Giriniz")
        ' kulbul runs first so the layout radio buttons hold the saved choice; etkin reads
        ' RadioButton2 to pick the table for its line count, and verioku needs the skn that etkin
        ' sets.
        kulbul()
        panelkontrol()
        etkin()
        verioku()

        Label16.Text = "Merhaba " & TextBox5.Text
    End Sub
    Function verioku()    ' Bu fonksiyonu aracılığıyla admin veri tabanından yazılar dizey değişkenine okutuluyor

        bag.Open()
        If RadioButton1.Checked = True Then
            sorgu = "SELECT * FROM QKLV"
        End If
        If RadioButton2.Checked = True Then
            sorgu = "SELECT * FROM FKLV"
        End If
        komut = New OleDb.OleDbCommand(sorgu, bag)
        Dim a As Integer = 1        'okumaya boşlukla başlar ve 1 değerinden başlar
        Dim dr As OleDb.OleDbDataReader = komut.ExecuteReader()
        For a = 1 To skn
            dr.Read()
            yaz(a) = dr(1)
            ' Chr(146) characters are turned into plain apostrophes so the apostrophe key typed by
            ' the user can match them.
            yaz(a) = yaz(a).Replace(Chr(146), "'")
        Next
        ' The timer counter r restarts because the loaded text may differ from what was on screen
        ' before.
        r = 0
        s = 0
        bag.Close()
        ' kulbul reloads b from the user row; yaz is filled by now, so its last step shows the
        ' correct line.
        kulbul()
        TextBox1.Text = yaz(b)

    End Function

    ''' <summary>
    ''' Looks up the row whose EMAIL equals mail and copies its columns by position into the
    ''' controls: 0 user code, 1 e-mail, 2 name, 3 line number, 4 total score, 5 to 11 the seven
    ''' option flags, 12 the time list index. When no row exists it inserts one with default values.
    ''' </summary>
    Function kulbul()          ' Mailden kullanıcı kodu ve bildiği son satır bulunuyor
        bag.Open()
        sorgu = "SELECT * FROM KULLANICI WHERE EMAIL=?"
        komut = New OleDb.OleDbCommand(sorgu, bag)
        komut.Parameters.AddWithValue("@EMAIL", mail)
        Dim control As Integer = 0
        ' Any error from here on goes to l4, not only a missing row, because reading dr(0) after a
        ' failed Read throws. A new row is inserted there only when no row was found.
        On Error GoTo l4
        Dim dr As OleDb.OleDbDataReader = komut.ExecuteReader()
        If dr.Read() Then control = 1
        ' YK is set before any column is read; when no row was found, dr(0) throws and l4 sets it
        ' back to 0.
        YK = 1
        KULLBL.Text = dr(0)
        TextBox7.Text = dr(1)       'kullanıcı email adresi
        TextBox5.Text = dr(2)       'kullanıcı adı
        TextBox3.Text = dr(3)       'ders ismi
        ' Val turns the stored line number into b, e.g. "12" gives 12.
        b = Val(dr(3))
        TextBox4.Text = dr(4)
        tp = Val(dr(4))
        If dr(5) = True Then
            RadioButton1.Checked = True
        Else
            RadioButton1.Checked = False
        End If
        If dr(6) = True Then
            RadioButton2.Checked = True
        Else
            RadioButton2.Checked = False
        End If
        If dr(7) = True Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If dr(8) = True Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If dr(9) = True Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If dr(10) = True Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If dr(11) = True Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        ' The stored value is a list index, the same number ayarla and KULEKLE write as SURE; the
        ' timer uses the selected item's text as its limit.
        ListBox1.SelectedIndex = dr(12)
        Label8.Text = dr(3)
        Label12.Text = dr(12)
        Label12.Text = TextBox4.Text
        tp = Val(TextBox4.Text)
        ' Button14 works as a score bar: its height is 400 minus tp/20, floored by Int, e.g. tp 30
        ' gives 400 - 1.5 = 398.5 and a height of 398.
        Button14.Height = Int(400 - tp / 20)
        bag.Close()

        GoTo l1
l4:
        ' A found row that could not be read in full is kept as it is.
        If control = 1 Then
            bag.Close()
            GoTo l1
        End If
        YK = 0         'yeni bir kulllanıcı olduğımuzu gösterir
        bag.Close()

        bag.Open()
        ' Defaults for a new user: DERS 1, TP 0, Q layout on, F layout off, GKLAVYE on, the other
        ' four flags off and SURE 13; the name is set to the e-mail as well.
        sorgu = "INSERT INTO KULLANICI (EMAIL,ADINIZ,DERS,TP,QKLAVYE,FKLAVYE,GKLAVYE,HATAIZNI,ENTER,BASAAL,DIZNI,SURE) VALUES ("
        sorgu &= "?,"
        sorgu &= "?,"
        sorgu &= "'1',"
        sorgu &= "'0',"
        sorgu &= "'1',"
        sorgu &= "'0',"
        sorgu &= "'1',"
        sorgu &= "'0',"
        sorgu &= "'0',"
        sorgu &= "'0',"
        sorgu &= "'0',"
        sorgu &= 13 & ")"

        ' The new row is not read back, so the controls keep the defaults set in Form1_Load, and b
        ' and tp keep their current values.
        komut = New OleDb.OleDbCommand(sorgu, bag)
        komut.Parameters.AddWithValue("@EMAIL", mail)
        komut.Parameters.AddWithValue("@ADINIZ", mail)
        komut.ExecuteNonQuery()
        bag.Close()
        ' The new user has a row now, so saving the settings panel updates it and adds no second
        ' one.
        YK = 1
l1:
        ' When called from Form1_Load, yaz is still empty here, so TextBox1 stays blank until
        ' verioku fills the array.
        TextBox1.Text = yaz(b)
    End Function


    ''' <summary>
    ''' Writes every setting control back to the user row. OleDb placeholders bind by position, so
    ''' the parameters must be added in the order EMAIL, ADINIZ, DERS, TP and then the old e-mail
    ''' used by WHERE.
    ''' </summary>
    Function ayarla()           'Ana program için yazmaya ayarlar
        ' The list index is stored, not the item text, so kulbul can put it straight back into
        ' SelectedIndex.
        Dim sure As Integer = ListBox1.SelectedIndex
        bag.Open()
        sorgu = "UPDATE KULLANICI SET EMAIL=?,ADINIZ=?,DERS =?,TP=?"
        If RadioButton1.Checked Then
            sorgu &= ", QKLAVYE=1"
        Else
            sorgu &= ", QKLAVYE=0"
        End If
        If RadioButton2.Checked Then
            sorgu &= ", FKLAVYE=1"
        Else
            sorgu &= ", FKLAVYE=0"
        End If
        If CheckBox1.Checked Then
            sorgu &= ", GKLAVYE=1"
        Else
            sorgu &= ", GKLAVYE=0"
        End If
        If CheckBox2.Checked Then
            sorgu &= ", HATAIZNI=1"
        Else
            sorgu &= ", HATAIZNI=0"
        End If
        If CheckBox3.Checked Then
            sorgu &= ", ENTER=1"
        Else
            sorgu &= ", ENTER=0"
        End If
        If CheckBox4.Checked Then
            sorgu &= ", BASAAL=1"
        Else
            sorgu &= ", BASAAL=0"
        End If
        If CheckBox5.Checked Then
            sorgu &= ", DIZNI=1"
        Else
            sorgu &= ", DIZNI=0"
        End If
        ' SONTAR gets the current time as text in the format of the current culture.
        sorgu &= ",SURE='" & sure & "', SONTAR='" & Now


        sorgu &= "' WHERE EMAIL=?"

        komut = New OleDb.OleDbCommand(sorgu, bag)
        komut.Parameters.AddWithValue("@EMAIL", TextBox7.Text)
        komut.Parameters.AddWithValue("@ADINIZ", TextBox5.Text)
        komut.Parameters.AddWithValue("@DERS", TextBox3.Text)
        komut.Parameters.AddWithValue("@TP", TextBox4.Text)
        ' The WHERE clause matches the e-mail the row was loaded with, so a changed e-mail is
        ' saved too; the program then goes on with the new one.
        komut.Parameters.AddWithValue("@ESKIEMAIL", mail)
        komut.ExecuteNonQuery()
        bag.Close()
        ' mail is moved to the saved address before kulbul so the reload finds the row under its
        ' new e-mail and refreshes b, tp and the controls.
        mail = TextBox7.Text
        kulbul()
    End Function
    ''' <summary>
    ''' Inserts a user row built from the current controls. After TP each flag is written as a
    ''' quoted '1' or '0': every branch closes one quote and opens the next, and the final sure
    ''' value closes the last one. Example: Q layout, only CheckBox1 checked, sure 2 gives
    ''' ?,?,?,?,'1','0','1','0','0','0','0','2').
    ''' </summary>
    Function KULEKLE()
        Dim sure As Integer = ListBox1.SelectedIndex
        bag.Open()
        sorgu = "INSERT INTO KULLANICI (EMAIL,ADINIZ,DERS,TP,QKLAVYE,FKLAVYE,GKLAVYE,HATAIZNI,ENTER,BASAAL,DIZNI,SURE) VALUES ("
        sorgu &= "?,"
        sorgu &= "?,"
        sorgu &= "?,"
        sorgu &= "?,'"
        If RadioButton1.Checked Then
            sorgu &= "1','"
        Else
            sorgu &= "0','"
        End If
        If RadioButton2.Checked Then
            sorgu &= "1','"
        Else
            sorgu &= "0','"

        End If
        If CheckBox1.Checked Then
            sorgu &= "1','"
        Else
            sorgu &= "0','"
        End If
        If CheckBox2.Checked Then
            sorgu &= "1','"
        Else
            sorgu &= "0','"
        End If
        If CheckBox3.Checked Then
            sorgu &= "1','"
        Else
            sorgu &= "0','"
        End If
        If CheckBox4.Checked Then
            sorgu &= "1','"
        Else
            sorgu &= "0','"
        End If
        If CheckBox5.Checked Then
            sorgu &= "1','"
        Else
            sorgu &= "0','"
        End If
        sorgu &= sure & "')"
        komut = New OleDb.OleDbCommand(sorgu, bag)
        komut.Parameters.AddWithValue("@EMAIL", TextBox7.Text)
        komut.Parameters.AddWithValue("@ADINIZ", TextBox5.Text)
        komut.Parameters.AddWithValue("@DERS", TextBox3.Text)
        komut.Parameters.AddWithValue("@TP", TextBox4.Text)
        komut.ExecuteNonQuery()
        bag.Close()
        ' kulbul searches by mail, not by TextBox7, so the inserted row is reloaded only when the
        ' two hold the same address.
        kulbul()
    End Function
    ''' <summary>
    ''' Each tick shows the remaining ticks in Label2 as the selected limit minus r and then
    ''' advances r.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = Val(ListBox1.Text) - r
        r = r + 1
        ' The test runs after the increment: with a limit of 30, the tick where r is 29 shows 1, r
        ' becomes 30 and the attempt is wiped, the timer stops and tp loses 10.
        If CheckBox4.Checked And r = Val(ListBox1.Text) Then
            TextBox2.Text = ""
            r = 0
            kn = 0
            Timer1.Enabled = False
            tp = tp - 10
        End If
        ' Refreshes the score bar with the same height formula as kulbul, so a timeout penalty
        ' shows at once.
        Button14.Height = Int(400 - tp / 20)

    End Sub

    ''' <summary>
    ''' Shows the finger for the next expected character as soon as the typing box gets focus.
    ''' </summary>
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        bektus = Mid(TextBox1.Text, kn + 1, 1)         'textbox1 deki hangi harfte kaldığımızı söyler
        If RadioButton1.Checked = True Then
            ' The field p is passed by value and the returned value is dropped, so the field
            ' itself does not change and each call starts from its value.
            tusgosterq(p)
        End If
        If RadioButton2.Checked = True Then
            tusgosterf(p)
        End If

    End Sub
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        ' For these codes the clipboard is replaced with a fixed notice text.
        If Asc(e.KeyCode) = 23 Or Asc(e.KeyCode) = 24 Or Asc(e.KeyCode) = 3 Then
            Clipboard.Clear()
            Clipboard.SetText("Öz-Bim Eğitim Kurumları (555) 555 5 555 - http://www.telravia.example")
        End If
        ' KeyDown fires before KeyPress, so each key first clears the lock that KeyPress may set
        ' on a mistake, restores the normal colour and starts the timer.
        TextBox2.ReadOnly = False
        TextBox2.BackColor = Color.Aqua
        Timer1.Enabled = True
        bektus = Mid(TextBox1.Text, kn + 1, 1)         'textbox1 deki hangi harfte kaldığımızı söyler

        ' With CheckBox5 checked, Backspace, Left and Return are ordinary keys and do not restart
        ' the line.
        If CheckBox5.Checked = True Then Exit Sub

        ' Backspace, Left and Return each restart the current line from its first character and
        ' cost 10 points, so a mistake cannot be corrected in place.
        If e.KeyCode = Keys.Back Then
            TextBox2.Text = ""
            TextBox1.Text = yaz(b)
            r = 0
            kn = 0
            tp = tp - 10
        End If
        If e.KeyCode = Keys.Left Then
            TextBox2.Text = ""
            TextBox1.Text = yaz(b)
            r = 0
            kn = 0
            tp = tp - 10
        End If
        If e.KeyCode = Keys.Return Then
            TextBox2.Text = ""
            TextBox1.Text = yaz(b)
            r = 0
            kn = 0
            tp = tp - 10
        End If

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Character 17 is Ctrl+Q; it reveals the hidden entry box TextBox6 and its button
        ' Button21.
        If Asc(e.KeyChar) = 17 Then
            TextBox6.Visible = True
            Button21.Visible = True

        End If
        ' Characters 23, 24 and 3 are Ctrl+W, Ctrl+X and Ctrl+C; the clipboard gets the same fixed
        ' text as in KeyDown.
        If Asc(e.KeyChar) = 23 Or Asc(e.KeyChar) = 24 Or Asc(e.KeyChar) = 3 Then
            Clipboard.Clear()
            Clipboard.SetText("Öz-Bim Eğitim Kurumları (555) 555 5 555 - http://www.telravia.example")
        End If

        bektus = Mid(TextBox1.Text, kn + 1, 1)         'textbox1 deki hangi harfte kaldığımızı söyler
        ' A match advances kn and adds 1 to pu; a mismatch takes 1 off pu and counts an error, and
        ' kn stays put although the wrong character still goes into TextBox2. Example: line "ab",
        ' typing "a" then "x" leaves pu at 0 and kn at 1.
        If bektus = e.KeyChar Then
            pu = pu + 1     'her cevabın bitimindeki puanı gösterir ve doğru yaparsak bir artar
            kn = kn + 1
        Else
            TextBox2.BackColor = Color.Red      'hata renk
            pu = pu - 1            'yanlış olduğunda puan düşer
            hs = hs + 1
            Label18.Text = hs       'yapılan hata sayısını etkin olmayan bir komponente yazar diğer kodlarda okumak için
        End If
        ' With CheckBox2 on, a wrong key sets the box read-only; the next KeyDown clears it again.
        If CheckBox2.Checked = True And bektus <> e.KeyChar Then
            TextBox2.ReadOnly = True   'hatalı olursa durur
        End If
        Label10.Text = pu
        ' The last typed character is kept for tusgosterq, which uses it to choose the thumb for a
        ' space.
        sontus = e.KeyChar


    End Sub
    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        ' kontrol runs first so that, when a line has just been finished, bektus already points at
        ' the first character of the new line before the key is shown.
        Call kontrol()
        If RadioButton1.Checked = True Then                  ' Q sanal klavyesini gösterir
            tusgosterq(p)
        End If
        If RadioButton2.Checked = True Then                  ' F sanal klavyesini gösterir
            tusgosterf(p)
        End If


    End Sub

    Private Sub TextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox2.Validating
        ' Checks the line again when focus leaves the typing box.
        Call kontrol()
    End Sub
    ''' <summary>
    ''' Shows the finger for bektus on the F layout. All finger buttons and both shift buttons are
    ''' hidden, then p becomes 1 to 4 for left-hand keys and 7 to 10 for right-hand keys, and el
    ''' remembers the hand. Capitals and shifted symbols also show Button16 for left-hand keys or
    ''' Button17 for right-hand keys. When both the last and the next character are spaces, the
    ''' buttons stay as they were.
    ''' </summary>
    Function tusgosterf(ByVal p As Integer)

        'parmak kullanarak yazarken bütün tuşları gizler
        If sontus = " " And bektus = " " Then

        Else
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            Button6.Visible = False
            Button7.Visible = False
            Button8.Visible = False
            Button9.Visible = False
            Button10.Visible = False
            Button16.Visible = False
            Button17.Visible = False
            If bektus = "f" Or bektus = "1" Or bektus = "u" Or bektus = "j" Or bektus = "+" Then
                p = 1          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direk f1 'e ujkl- + değeri verilmiyordu şimdi veriliyor
                el = "sol"
            End If
            If bektus = "g" Or bektus = "2" Or bektus = "i" Or bektus = "ö" Then
                p = 2                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direk f1'e
                el = "sol"
            End If
            If bektus = "ğ" Or bektus = "3" Or bektus = "e" Or bektus = "v" Then
                p = 3                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direk f1'e
                el = "sol"
            End If
            If bektus = "a" Or bektus = "4" Or bektus = "ı" Or bektus = "c" Or bektus = "5" Or bektus = "o" Or bektus = "ü" Or bektus = "ç" Then
                p = 4                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sol"
            End If
            If bektus = "k" Or bektus = "7" Or bektus = "r" Or bektus = "s" Or bektus = "6" Or bektus = "d" Or bektus = "t" Or bektus = "z" Then
                p = 7                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sag"
            End If
            If bektus = "m" Or bektus = "8" Or bektus = "n" Or bektus = "b" Then
                p = 8                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sag"
            End If
            If bektus = "l" Or bektus = "9" Or bektus = "h" Or bektus = "l" Or bektus = "." Then
                p = 9                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sag"
            End If
            If bektus = "y" Or bektus = "0" Or bektus = "p" Or bektus = "," Or bektus = "/" Or bektus = "q" Or bektus = "-" Or bektus = "w" Or bektus = "x" Or bektus = "ş" Then
                p = 10                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sag"
            End If
            If bektus = "F" Or bektus = "!" Or bektus = "U" Or bektus = "J" Or bektus = "*" Then
                p = 1
                Button16.Visible = True

                el = "sol"
            End If
            If bektus = "G" Or bektus = Chr(34) Or bektus = "İ" Or bektus = "Ö" Then
                p = 2
                Button16.Visible = True
                el = "sol"
            End If
            If bektus = "Ğ" Or bektus = "^" Or bektus = "E" Or bektus = "V" Then
                p = 3
                Button16.Visible = True
                el = "sol"
            End If
            If bektus = "A" Or bektus = "$" Or bektus = "I" Or bektus = "C" Or bektus = "%" Or bektus = "O" Or bektus = "Ü" Or bektus = "Ç" Then
                p = 4
                Button16.Visible = True
                el = "sol"
            End If
            If bektus = "K" Or bektus = "'" Or bektus = "R" Or bektus = "S" Or bektus = "&" Or bektus = "D" Or bektus = "T" Or bektus = "Z" Then
                p = 7
                Button17.Visible = True
                el = "sag"
            End If
            If bektus = "M" Or bektus = "(" Or bektus = "N" Or bektus = "B" Then
                p = 8
                Button17.Visible = True
                el = "sag"
            End If
            If bektus = "L" Or bektus = ")" Or bektus = "H" Or bektus = "L" Or bektus = ":" Then
                p = 9
                Button17.Visible = True
                el = "sag"
            End If
            If bektus = "Y" Or bektus = "=" Or bektus = "P" Or bektus = ";" Or bektus = "?" Or bektus = "Q" Or bektus = "_" Or bektus = "W" Or bektus = "X" Or bektus = "Ş" Then
                p = 10
                Button17.Visible = True
                el = "sag"
            End If


            ' A space matches none of the blocks above, so el still holds the hand of the previous
            ' character: after a left-hand key the space shows button 6, after a right-hand key
            ' button 5.
            If el = "sol" And bektus = " " Then p = 6       'parmak kuralına göre boşluk vurulunca gösterilen buton numarasını verir
            If el = "sag" And bektus = " " Then p = 5       'parmak kuralına göre boşluk vurulunca gösterilen buton numarasını verir


            If p = 1 Then
                Button1.Visible = True
            End If
            If p = 2 Then
                Button2.Visible = True
            End If
            If p = 3 Then
                Button3.Visible = True
            End If
            If p = 4 Then
                Button4.Visible = True
            End If
            If p = 5 Then
                Button5.Visible = True
            End If
            If p = 6 Then
                Button6.Visible = True
            End If
            If p = 7 Then
                Button7.Visible = True
            End If
            If p = 8 Then
                Button8.Visible = True
            End If
            If p = 9 Then
                Button9.Visible = True
            End If
            If p = 10 Then
                Button10.Visible = True
            End If
        End If
        ' Callers ignore this value; only the button visibility has effect.
        Return p
    End Function

    ''' <summary>
    ''' Same steps as tusgosterf with the Q layout key groups.
    ''' </summary>
    Function tusgosterq(ByVal p As Integer)
        'parmak kullanarak yazarken bütün tuşları gizler
        If sontus = " " And bektus = " " Then

        Else
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            Button6.Visible = False
            Button7.Visible = False
            Button8.Visible = False
            Button9.Visible = False
            Button10.Visible = False
            Button16.Visible = False
            Button17.Visible = False
            If bektus = "a" Or bektus = "1" Or bektus = "q" Or bektus = "z" Or bektus = Chr(34) Then
                p = 1          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direk f1 'e ujkl- + değeri verilmiyordu şimdi veriliyor
                el = "sol"
            End If
            If bektus = "s" Or bektus = "2" Or bektus = "w" Or bektus = "x" Then
                p = 2                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direk f1'e
                el = "sol"
            End If
            If bektus = "d" Or bektus = "3" Or bektus = "e" Or bektus = "c" Then
                p = 3                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direk f1'e
                el = "sol"
            End If
            If bektus = "f" Or bektus = "4" Or bektus = "r" Or bektus = "v" Or bektus = "5" Or bektus = "t" Or bektus = "g" Or bektus = "b" Then
                p = 4                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sol"
            End If
            If bektus = "j" Or bektus = "7" Or bektus = "u" Or bektus = "m" Or bektus = "6" Or bektus = "y" Or bektus = "h" Or bektus = "n" Then
                p = 7                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sag"
            End If
            If bektus = "k" Or bektus = "8" Or bektus = "ı" Or bektus = "ö" Then
                p = 8                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sag"
            End If
            If bektus = "l" Or bektus = "9" Or bektus = "o" Or bektus = "ç" Then
                p = 9                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sag"
            End If
            If bektus = "ş" Or bektus = "0" Or bektus = "p" Or bektus = "." Or bektus = "+" Or bektus = "ğ" Or bektus = "i" Or bektus = "-" Or bektus = "ü" Or bektus = "," Then
                p = 10                          ' butona basınca kullanılrak basılacak olanın yerini gösterir button1  = direct f1'e
                el = "sag"
            End If
            ' These space rules look at sontus being a home-row key; the el checks below overwrite
            ' p whenever el already holds a hand, so these two lines decide only while el is still
            ' unset.
            If (sontus = "a" Or sontus = "s" Or sontus = "d" Or sontus = "f") And bektus = " " Then p = 6       'parmak kuralına göre boşluk vurulunca gösterilen buton numarasını verir
            If (sontus = "j" Or sontus = "k" Or sontus = "l" Or sontus = "ş") And bektus = " " Then p = 5       'parmak kuralına göre boşluk vurulunca gösterilen buton numarasını verir

            If bektus = "A" Or bektus = "!" Or bektus = "Q" Or bektus = "Z" Then
                p = 1
                Button16.Visible = True

                el = "sol"
            End If
            If bektus = "S" Or bektus = "'" Or bektus = "W" Or bektus = "X" Then
                p = 2
                Button16.Visible = True
                el = "sol"
            End If
            If bektus = "D" Or bektus = "^" Or bektus = "E" Or bektus = "C" Then
                p = 3
                Button16.Visible = True
                el = "sol"
            End If
            If bektus = "F" Or bektus = "+" Or bektus = "R" Or bektus = "V" Or bektus = "%" Or bektus = "T" Or bektus = "G" Or bektus = "B" Then
                p = 4
                Button16.Visible = True
                el = "sol"
            End If
            If bektus = "J" Or bektus = "&" Or bektus = "U" Or bektus = "M" Or bektus = "Y" Or bektus = "H" Or bektus = "N" Then
                p = 7
                Button17.Visible = True
                el = "sag"
            End If
            If bektus = "K" Or bektus = "/" Or bektus = "I" Or bektus = "Ö" Then
                p = 8
                Button17.Visible = True
                el = "sag"
            End If
            If bektus = "L" Or bektus = "(" Or bektus = "O" Or bektus = "Ç" Then
                p = 9
                Button17.Visible = True
                el = "sag"
            End If
            If bektus = "Ş" Or bektus = ")" Or bektus = "P" Or bektus = ":" Or bektus = "+" Or bektus = "Ğ" Or bektus = "İ" Or bektus = "_" Or bektus = "Ü" Or bektus = ";" Then
                p = 10
                Button17.Visible = True
                el = "sag"
            End If


            If el = "sol" And bektus = " " Then p = 6       'parmak kuralına göre boşluk vurulunca gösterilen buton numarasını verir
            If el = "sag" And bektus = " " Then p = 5       'parmak kuralına göre boşluk vurulunca gösterilen buton numarasını verir


            If p = 1 Then
                Button1.Visible = True
            End If
            If p = 2 Then
                Button2.Visible = True
            End If
            If p = 3 Then
                Button3.Visible = True
            End If
            If p = 4 Then
                Button4.Visible = True
            End If
            If p = 5 Then
                Button5.Visible = True
            End If
            If p = 6 Then
                Button6.Visible = True
            End If
            If p = 7 Then
                Button7.Visible = True
            End If
            If p = 8 Then
                Button8.Visible = True
            End If
            If p = 9 Then
                Button9.Visible = True
            End If
            If p = 10 Then
                Button10.Visible = True
            End If
        End If
        Return p
    End Function
    ''' <summary>
    ''' Checks the typed line after each key release. A full match moves to the next line and adds
    ''' the line score to tp; equal length with different text throws the attempt away with a 10
    ''' point penalty; with CheckBox4 a timeout also clears it. At the end the progress is copied
    ''' into the settings boxes.
    ''' </summary>
    Function kontrol()

        If Len(TextBox1.Text) = Len(TextBox2.Text) And TextBox1.Text = TextBox2.Text Then      ' textbox'ların uzunlukları eşit ise  ve içerikleri tamamen ise
            ' After the last line, skn, the lesson goes back to line 1.
            If b < skn Then      ' yazı bittimi kontrolu
                b = b + 1
            Else
                b = 1
            End If
            TextBox2.Text = ""
            TextBox1.Text = yaz(b)
            Label8.Text = b
            r = 0
            kn = 0
            Timer1.Enabled = False

            tp = tp + pu
            pu = 0
            hs = 0
            Label12.Text = tp

        End If


        ' After a full match TextBox2 is already empty, so this block fires only when a line of
        ' equal length was typed with mistakes, e.g. "ax" against "ab": the attempt is cleared, pu
        ' is dropped and tp loses 10, and the same line stays up for a retry.
        If Len(TextBox1.Text) = Len(TextBox2.Text) Then  ' textbox'ların uzunlukları hiç eşit ise 
            TextBox2.Text = ""
            r = 0
            kn = 0
            Timer1.Enabled = False
            pu = 0
            tp = tp - 10
        End If

        ' Matches the timeout test in Timer1_Tick, so a limit reached between ticks also restarts
        ' the line.
        If CheckBox4.Checked = True And r = Val(ListBox1.Text) Then       ' "yazı hızıda" istenen kadar sürede bitmeyen varsa başa alır
            TextBox2.Text = ""
            r = 0
            kn = 0
            hs = 0
        End If

        ' Recomputed because kn or the line may have just changed.
        bektus = Mid(TextBox1.Text, kn + 1, 1)         'textbox1 deki hangi harfte kaldığımızı söyler
        Label12.Text = tp
        Label18.Text = hs

        ' TextBox4 and TextBox3 hold the total score and line number that ayarla saves, so
        ' progress is kept the next time settings are saved.
        TextBox4.Text = Label12.Text
        TextBox3.Text = b
    End Function

    ''' <summary>
    ''' Chooses the keyboard picture for the selected layout and shows Panel1 only while CheckBox1
    ''' is checked.
    ''' </summary>
    Function panelkontrol()

        If RadioButton2.Checked = True Then
            PictureBox1.Image = My.Resources.on_parmakkf
        End If
        If RadioButton1.Checked = True Then
            PictureBox1.Image = My.Resources.on_parmakkq
        End If
        If CheckBox1.Checked = True Then
            Panel1.Visible = True
        Else
            Panel1.Visible = False
        End If
    End Function

    ''' <summary>
    ''' Opens the settings panel and hides its own button until the panel is closed.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Panel3.Visible = True
        Button12.Visible = False
    End Sub

    ''' <summary>
    ''' Closing the panel inserts a row first when the user is new, then applies the display, saves
    ''' every setting and reloads the lines, since the layout and so the source table may have
    ''' changed.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Panel3.Visible = False
        Button12.Visible = True
        If YK = 0 Then       ' sistemde yeni bir kullancıysa
            KULEKLE()
        End If
        panelkontrol()
        ayarla()
        verioku()

    End Sub
    ''' <summary>
    ''' Saves the settings and progress before the form closes.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ayarla()
        MsgBox("BAŞARILAR DİLERİZ")

        Me.Close()
    End Sub
    ''' <summary>
    ''' Switches to the user whose e-mail is in TextBox7 and loads that user's settings.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        mail = TextBox7.Text
        kulbul()
    End Sub
    ''' <summary>
    ''' A click on the model text sends focus back to the typing box so keystrokes are still
    ''' checked.
    ''' </summary>
    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        TextBox2.Select()
    End Sub
    Private Sub TextBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDown
        TextBox2.Select()
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        Form3.Show()
        Form3.Focus()

    End Sub

    ''' <summary>
    ''' Every loaded page is scrolled to the same fixed position.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBrowser1.Document.Window.ScrollTo(5, 270)
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.telravia.example")
    End Sub
    ''' <summary>
    ''' Builds a check value: the character codes of ETK01, filled by GetMACAddress, are summed and
    ''' multiplied by the number after the dash in ETK3. ETK3 is shown to the user, and a matching
    ''' answer replaces the AYR table with a single row keyed by MAC characters 9, 8, 7 and 6, the
    ''' key etkin looks for.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ETK2.Text = ""
        ETK3.Text = ""
        GetMACAddress()
        Dim i As Integer
        For i = 1 To Len(ETK01.Text)
            hr = Mid(ETK01.Text, i, 1)
            ETK2.Text = Val(ETK2.Text) + Asc(hr)
        Next
        ' ETK3 has the form "xxxx-xxxx", so characters 6 to 9 are the four after the dash.
        ETK2.Text = Val(ETK2.Text) * Val(Mid(ETK3.Text, 6, 4))
        Dim cevap As String
        cevap = InputBox("Aşağıdaki sayıları ÖZBİM'e Okuyunuz" & Chr(13) & "(Tel:555 5555555) :" & Chr(13) & ETK3.Text)
        If cevap = ETK2.Text Then

            ma1 = Mid(ma, 9, 1) & Mid(ma, 8, 1) & Mid(ma, 7, 1) & Mid(ma, 6, 1)
            bag.Open()
            sorgu = "DELETE * FROM AYR"
            komut = New OleDb.OleDbCommand(sorgu, bag)
            komut.ExecuteNonQuery()
            komut.Dispose()
            bag.Close()
            bag.Open()
            sorgu = "INSERT INTO AYR (MNUM,STAR,MAKDERS,MAKMETIN) VALUES ('"
            sorgu &= ma1 & "','"
            ' The date is written as text in the format of the current culture.
            sorgu &= Date.Today & "',"
            sorgu &= 9999 & ","
            sorgu &= 999 & ")"

            bag.Close()

            bag.Open()
            komut = New OleDb.OleDbCommand(sorgu, bag)
            komut.ExecuteNonQuery()

            bag.Close()
            MsgBox("Etkinleştirme Başarılı")
            Button20.Text = " Etkinleştirildi"
            Button20.Enabled = False


        Else
            MsgBox("Etkinleştirme Başarısız Sisteminizi Kontrol Ediniz.")
        End If


    End Sub

    ''' <summary>
    ''' Takes the MAC address of the first IP-enabled adapter found through WMI, strips its colons
    ''' and keeps it in ma. It then builds the two activation strings from characters 6 to 9 of the
    ''' address and characters 11 to 14 of the current time with spaces, dots and colons removed.
    ''' </summary>
    Public Function GetMACAddress() As String
        Dim mc As System.Management.ManagementClass = New System.Management.ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As System.Management.ManagementObjectCollection = mc.GetInstances()
        Dim MACAddress As String = String.Empty
        For Each mo As System.Management.ManagementObject In moc
            If (MACAddress = String.Empty) Then
                If CBool(mo("IPEnabled")) Then MACAddress = mo("MacAddress").ToString()
            End If
            mo.Dispose()
        Next
        MACAddress = MACAddress.Replace(":", "")

        ma = MACAddress
        tr = Convert.ToString(Now)
        tr = tr.Replace(" ", "")
        tr = tr.Replace(".", "")
        tr = tr.Replace(":", "")
        ma1 = Mid(ma, 6, 4)
        tr1 = Mid(tr, 11, 4)

        ETK01.Text = ""
        ETK3.Text = ""

        For i As Integer = 1 To 4
            ' For address characters m1..m4 and time characters t1..t4, ETK01 becomes m1Ot1B
            ' m2Ot2B m3Ot3B m4Ot4B without spaces, 16 characters, and ETK3 becomes
            ' t4m1t3m2-t2m3t1m4.
            ETK01.Text = ETK01.Text & Mid(ma1, i, 1) & "O" & Mid(tr1, i, 1) & "B"
            ETK3.Text = ETK3.Text & Mid(tr1, 5 - i, 1) & Mid(ma1, i, 1)
            If i = 2 Then ETK3.Text = ETK3.Text & "-"
        Next

        Return MACAddress
    End Function


    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        ' The line number must lie between 1 and skn; e.g. with skn 200, entering 250 resets it to
        ' 1.
        If Val(TextBox3.Text) < 1 Or Val(TextBox3.Text) > skn Then
            MsgBox("1-" & skn & " arası değer girebilirsiniz")
            TextBox3.Text = 1
        End If

    End Sub
    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus

        If Val(TextBox4.Text) < Val(TextBox3.Text) * -10 Or Val(TextBox4.Text) > Val(TextBox3.Text) * 10 Then
            MsgBox(" Puan Mantıksal sınırlar Dışında")
            TextBox4.Text = 10
        End If

    End Sub


    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.telravia.example")
    End Sub
    ''' <summary>
    ''' Decides activation and the line count. The MAC address is read the same way as in
    ''' GetMACAddress and shown in ETK4, and characters 9, 8, 7 and 6 form the key looked up in AYR.
    ''' skn stays 200 unless a row is found, in which case it becomes MAX(NUM) of the layout's
    ''' table.
    ''' </summary>
    Function etkin()
        Dim dr As OleDb.OleDbDataReader
        Dim mc As System.Management.ManagementClass = New System.Management.ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As System.Management.ManagementObjectCollection = mc.GetInstances()
        Dim MACAddress As String = String.Empty
        For Each mo As System.Management.ManagementObject In moc
            If (MACAddress = String.Empty) Then
                If CBool(mo("IPEnabled")) Then MACAddress = mo("MacAddress").ToString()
            End If
            mo.Dispose()
        Next
        MACAddress = MACAddress.Replace(":", "")

        metin = "0"
        Dim ete, eta As String
        ete = MACAddress
        ETK4.Text = ete
        eta = Mid(ete, 9, 1) & Mid(ete, 8, 1) & Mid(ete, 7, 1) & Mid(ete, 6, 1)
        sorgu = "SELECT * FROM AYR WHERE MNUM=" & "'" & eta & "'"
        skn = 200
        bag.Open()
        komut = New OleDb.OleDbCommand(sorgu, bag)
        dr = komut.ExecuteReader()
        If dr.Read Then
            metin = dr(1).ToString
        Else
            GoTo am
        End If
        sorgu = "SELECT MAX(NUM) FROM QKLV"
        If RadioButton2.Checked = True Then
            sorgu = "SELECT MAX(NUM) FROM FKLV"
        End If
        komut = New OleDb.OleDbCommand(sorgu, bag)
        ' The scalar result is converted to Integer, so skn becomes the highest line number in the
        ' table.
        skn = komut.ExecuteScalar

' Reached directly when no activation row exists, leaving metin "0" and skn 200.
am:
        bag.Close()
        komut.Dispose()
        ' The activation button is disabled only when column 1 of the found row equals the key.
        If metin = eta Then
            Button20.Text = " Etkinleştirildi"
            Button20.Enabled = False
        Else
        End If

    End Function

    ''' <summary>
    ''' Hides the entry box again, opens derssirala only when the typed text equals a fixed value,
    ''' and clears the box either way.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        TextBox6.Visible = False
        Button21.Visible = False
        If TextBox6.Text = "YOUR_ADMIN_PASSWORD" Then
            derssirala.Show()
        End If
        TextBox6.Text = ""

    End Sub
End Class
