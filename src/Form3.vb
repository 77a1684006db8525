' A typing-practice form. It loads a numbered text from an Access database through Jet OLE DB and
' highlights one word at a time in RichTextBox1. It compares what the user types in RichTextBox2
' against that word and counts right and wrong words until a countdown reaches zero. It then
' stores the run in KULMETIN and reloads the results grid. Form fields carry the state between the
' event handlers, so the handlers must run in the order shown: Load calls etkin before bul,
' because etkin sets skn (the number of texts offered) and bul reads it. An activation step builds
' codes from the MAC address of the first IP-enabled network adapter and the current time, and
' records the machine in table AYR when the user enters the matching number.
Imports System.Data.OleDb
Imports System.Management


Public Class Form3
    Dim mail As String
    Dim yaz(2000) As String

    ''' <summary>
    ''' r holds the time left. It counts down by one per timer tick, and sonuc runs when it reaches
    ''' exactly zero.
    ''' </summary>
    Dim r, s As Integer
    Dim b As Integer = 1
    ''' <summary>
    ''' kn is the 0-based position in the current word (Label6) of the next character to compare.
    ''' TextChanged resets it at the end of each word.
    ''' </summary>
    Dim kn As Integer = 0
    Dim bektus As String
    Dim p As Integer
    ''' <summary>
    ''' sontus keeps the last character typed. KeyPress sets it before TextChanged runs, so
    ''' TextChanged can tell whether the change came from a space or Enter.
    ''' </summary>
    Dim sontus As String
    ''' <summary>
    ''' pu counts correctly typed words and yn counts wrong ones. bul resets both for each run.
    ''' </summary>
    Dim pu As Integer = 0
    Dim tp As Integer = 0
    Dim YK As Integer = 0

    Dim el As String
    ''' <summary>
    ''' |DataDirectory| is resolved by ADO.NET to the application's data directory. The single
    ''' connection bag is opened and closed around each query.
    ''' </summary>
    Dim bagcum As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\app_data\ozbimonparmak.mdb"
    Dim bagcum1 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    Dim bag As OleDbConnection = New OleDbConnection(bagcum)
    Dim bag1 As OleDbConnection = New OleDbConnection(bagcum)

    Dim komut As OleDbCommand = New OleDbCommand()
    ''' <summary>
    ''' sorgu is the SELECT that the next bul call runs. The list, radio and check box handlers
    ''' rewrite it before calling bul.
    ''' </summary>
    Dim sorgu As String
    Dim bir, hr As String
    Dim a, c, d, w, x, t1, I As Integer
    Dim metin As String
    Dim kl As Integer = 0
    Dim f As Integer = 0
    Dim k1, k2 As String
    ''' <summary>
    ''' bas is the 0-based start of the current word in RichTextBox1. bit is the 1-based position of
    ''' the space that ends that word, or the text length for the last word, so bit equals the next
    ''' word's 0-based start.
    ''' </summary>
    Dim bas As Integer = 0
    Dim bit As Integer = 0
    Dim uz As Integer = 0
    Dim yn As Integer = 0
    ''' <summary>
    ''' ts keeps the starting time, so the time used is ts minus r.
    ''' </summary>
    Dim ts As Integer
    ''' <summary>
    ''' kk counts the words still to type, starting at w + 1.
    ''' </summary>
    Dim kk As Integer
    ''' <summary>
    ''' skn is the highest text number that ListBox1 offers. etkin sets it.
    ''' </summary>
    Dim skn As Integer
    ''' <summary>
    ''' ma is the colon-free MAC address. ma1 is its characters 9, 8, 7 and 6, in that order.
    ''' </summary>
    Dim ma, ma1 As String

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' On screens wider than 1024 pixels, the form takes the full screen width. The browser's
        ' width is the screen width minus its left position, so its right edge meets the screen
        ' edge.
        If Screen.PrimaryScreen.Bounds.Width > 1024 Then
            Me.Width = Screen.PrimaryScreen.Bounds.Width
            WebBrowser1.Width = Screen.PrimaryScreen.Bounds.Width - WebBrowser1.Location.X
        End If

        If CheckBox3.Checked = True Then
            Panel2.Visible = False
        Else
            Panel2.Visible = True
        End If
        ' etkin leaves a MAX query in sorgu, so sorgu is set again after it.
        etkin()


        Label22.Text = Form1.TextBox5.Text
        sorgu = "SELECT * FROM SERMETIN WHERE NUM=1"
        If RadioButton2.Checked = True Then
            sorgu = "SELECT * FROM MULAKAT WHERE NUM=1"
        End If

        bul()
        ' Setting these indexes raises the SelectedIndexChanged handlers. ListBox1's handler
        ' builds the query for text 1. ListBox2's handler loads it through bul and sets r from the
        ' third duration entry.
        ListBox1.SelectedIndex = 0
        ListBox2.SelectedIndex = 2
        bul1()
    End Sub


    ''' <summary>
    ''' ETK1 interleaves four MAC characters (kes) with four time digits (kes1) as MAC character,
    ''' "O", digit, "B". ETK3 pairs the digits in reverse order with the MAC characters and puts "-"
    ''' after the second pair. For kes "5678" and kes1 "1234", ETK1 is "5O1B6O2B7O3B8O4B" and ETK3
    ''' is "4536-2718". If no adapter is IP-enabled, the MAC is empty and the Mid calls give empty
    ''' strings.
    ''' </summary>
    Function GetMACAddress() As String
        Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim MacAddress As String = String.Empty
        Dim a, kes, kes1 As String


        For Each mo As ManagementObject In moc
            If (MacAddress = String.Empty) Then
                If CBool(mo("IPEnabled")) Then MacAddress = mo("MacAddress").ToString()
            End If
            mo.Dispose()
        Next
        MacAddress = MacAddress.Replace(":", "")

        Dim etk As String = MacAddress
        ' Now is formatted with the current culture before spaces, dots and colons are removed, so
        ' that format decides which digits fall at positions 11 to 14.
        a = Convert.ToString(Now)
        a = a.Replace(" ", "")
        a = a.Replace(".", "")
        a = a.Replace(":", "")
        kes = Mid(etk, 6, 4)
        kes1 = Mid(a, 11, 4)

        ETK1.Text = ""
        ETK3.Text = ""
        For I = 1 To 4
            ETK1.Text = ETK1.Text + Mid(kes, I, 1) + "O" + Mid(kes1, I, 1) + "B"
            ETK3.Text = ETK3.Text + Mid(kes1, 5 - I, 1) + Mid(kes, I, 1)
            If I = 2 Then
                ETK3.Text = ETK3.Text + "-"
            End If
        Next
        Return MacAddress
    End Function
    ''' <summary>
    ''' Resets every per-run counter and the timer, runs sorgu and cleans the text. It shows the
    ''' text read-only in RichTextBox1, then colours the first word blue and copies it to Label6.
    ''' Any trapped error jumps to L0, which only closes the connection, so RichTextBox1 keeps its
    ''' previous text.
    ''' </summary>
    Function bul()

        kn = 0
        w = 0
        kl = 0
        f = 0
        bas = 0
        bit = 0
        uz = 0
        yn = 0
        b = 1
        kn = 0
        pu = 0
        tp = 0
        YK = 0
        d = 0
        x = 0
        Timer1.Enabled = False
        RichTextBox2.Enabled = True
        RichTextBox2.Focus()
        RichTextBox1.SelectionColor = Color.Black
        RichTextBox1.DeselectAll()
        RichTextBox1.ForeColor = Color.Black
        RichTextBox1.Refresh()
        Label18.Text = yn
        Label10.Text = w + 1
        Button2.Visible = False
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
        End If

        RichTextBox2.Select()
     
        ' Only the numbers the list does not hold yet are added, so it holds 1 to skn once.
        For t1 = ListBox1.Items.Count + 1 To skn
            ListBox1.Items.Add(t1.ToString)
        Next
        Dim DR As OleDbDataReader
        bag.Close()
        bag.Open()
        On Error GoTo L0
        komut = New OleDbCommand(sorgu, bag)
        On Error GoTo L0
        DR = komut.ExecuteReader()
        On Error GoTo L0
        DR.Read()

        ' DR(1) is the second column. If no row matched, reading it raises an error and control
        ' goes to L0.
        metin = RTrim(DR(1))

        metin = metin.Replace(Chr(146), "'")
        ' This is one pass, so a run of three or four spaces still leaves two.
        metin = metin.Replace("  ", " ")
        metin = metin.Replace(" ,", ",")
        metin = metin.Replace(" .", ".")
        metin = metin.Replace(" ;", ";")
        ' CheckBox1 strips punctuation so that only bare words are typed. CheckBox2 lowercases the
        ' text.
        If CheckBox1.Checked = True Then
            metin = metin.Replace(".", "")
            metin = metin.Replace(",", "")
            metin = metin.Replace(";", "")
            metin = metin.Replace("?", "")
            metin = metin.Replace(":", "")
            metin = metin.Replace("!", "")
            metin = metin.Replace("'", "")
        End If
        
        If CheckBox2.Checked = True Then
            metin = metin.ToLower
        End If


        RichTextBox1.ForeColor = Color.Brown
        RichTextBox1.ForeColor = Color.Black
        RichTextBox1.ReadOnly = True
        RichTextBox1.Text = metin

        c = Len(RichTextBox1.Text)

        w = 0
        x = 1
        ' w counts spaces, so the text has w + 1 words. By default r becomes two per space. For
        ' example, "one two three" gives w = 2, r = 4 and kk = 3.
        For I = 1 To c
            hr = Mid(RichTextBox1.Text, I, 1)
            If hr = " " Then
                w = w + 1
                r = w * 2
            Else
                x = x + 1
            End If
        Next

        ' A chosen duration replaces that default with minutes times 60, so entry 2 gives 120.
        If ListBox2.SelectedIndex > -1 Then
            r = ListBox2.SelectedItem * 60
        End If
        Label2.Text = r
        ts = r
        kk = w + 1
        Label8.Text = kk
        If kk > 1 Then
            ' With bas 0 and the text "one two", bit is 4 and uz is 4. The selection and Label6
            ' are then "one ", with the trailing space. The last word has no space after it, so
            ' the selection runs to the end of the text.
            bit = InStr(bas + 1, RichTextBox1.Text, " ")
        Else
            bit = Len(RichTextBox1.Text)

        End If
        RichTextBox1.SelectionStart = bas
        uz = bit - bas
        RichTextBox1.SelectionLength = uz
        RichTextBox1.SelectionColor = Color.Blue

        Label6.Text = Mid(RichTextBox1.Text, bas + 1, uz)

L0:
        bag.Close()
    End Function


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        r = r - 1
        Label2.Text = r
        If r = 0 Then sonuc()

    End Sub

    ''' <summary>
    ''' Runs when the countdown reaches zero, so the time used shown equals ts. OLE DB parameters
    ''' are positional, so the AddWithValue order must match the order of the ? marks, and their
    ''' names are ignored.
    ''' </summary>
    Private Sub sonuc()
        RichTextBox2.Enabled = False

        Label19.Text = (ts - r) & " Saniyede,   Doğru: " & Label10.Text & ",   Yanlış : " & Label18.Text & " Kelime Yazdınız"
        Button2.Visible = True
        Timer1.Enabled = False

        ' Veritabanı kaydı yapma
        bag.Open()
        Dim sorgu As String = "INSERT INTO KULMETIN (EMAIL,METINNO,MSURE,DOGRU,YANLIS,TARIH) VALUES (?,?,?,?,?,?)"

        komut = New OleDbCommand(sorgu, bag)
        komut.Parameters.AddWithValue("@EMAIL", Form1.TextBox5.Text)
        komut.Parameters.AddWithValue("@METINNO", ListBox1.SelectedItem)
        komut.Parameters.AddWithValue("@MSURE", ListBox2.SelectedItem)
        komut.Parameters.AddWithValue("@DOGRU", Label10.Text)
        komut.Parameters.AddWithValue("@YANLIS", Label18.Text)
        ' The date is stored as a string in the current culture's format.
        komut.Parameters.AddWithValue("@TARIH", CStr(System.DateTime.Today))
        komut.ExecuteNonQuery()

        bag.Close()
        bul1()
    End Sub

    ''' <summary>
    ''' Compares each typed character with the character at the same position in the current word:
    ''' aqua on a match, red otherwise. Every key press moves kn on by one.
    ''' </summary>
    Private Sub RichTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox2.KeyPress

        bektus = Mid(Label6.Text, kn + 1, 1)
        kn = kn + 1
        sontus = e.KeyChar
        If bektus = sontus Then
            RichTextBox2.BackColor = Color.Aqua
           
        Else
            RichTextBox2.BackColor = Color.Red
            
           
        End If

    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs)
        Me.Visible = False
    End Sub

    Private Sub ListBox1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseClick
        ' The query is built by appending the selected item's text.
        sorgu = "SELECT * FROM SERMETIN WHERE NUM=" + ListBox1.SelectedItem
        If RadioButton2.Checked = True Then
            sorgu = "SELECT * FROM MULAKAT WHERE NUM=" + ListBox1.SelectedItem
        End If

        bul()
    End Sub

    Private Sub ListBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        sorgu = "SELECT * FROM SERMETIN WHERE NUM=" + ListBox1.SelectedItem
        If RadioButton2.Checked = True Then
            sorgu = "SELECT * FROM MULAKAT WHERE NUM=" + ListBox1.SelectedItem
        End If
        bul()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Only rebuilds the query. Button2_Click sets the index and then calls bul itself.
        sorgu = "SELECT * FROM SERMETIN WHERE NUM=" + ListBox1.SelectedItem
        If RadioButton2.Checked = True Then
            sorgu = "SELECT * FROM MULAKAT WHERE NUM=" + ListBox1.SelectedItem
        End If

    End Sub

    ''' <summary>
    ''' The first change starts the countdown. When a space or Enter ended the word, the word is
    ''' scored and the next one is selected. Otherwise the current word is selected again.
    ''' </summary>
    Private Sub RichTextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox2.TextChanged
        If Timer1.Enabled = False Then
            Timer1.Enabled = True
        End If

        Label1.Visible = False
        If sontus = " " Or sontus = vbCr Then
            ' The typed text ends with the space or Enter just entered. Trailing white space is left
            ' out on both sides, since the last word in Label6 has no trailing space. The colour is
            ' applied to the still-selected word before the selection moves.
            k1 = Label6.Text
            k2 = RichTextBox2.Text
            kn = 0
            If k1.TrimEnd() = k2.TrimEnd() Then
                RichTextBox1.SelectionColor = Color.Green
                pu = pu + 1
            Else
                RichTextBox1.SelectionColor = Color.Red
                yn = yn + 1
                Label18.Text = yn
                Label8.Text = w + 1

            End If
            kl = 0
            kk = kk - 1
            ' The next word starts right after the space that ended this one. In "one two three",
            ' bit 4 becomes bas 4, and InStr then finds 8, which selects "two ".
            bas = bit
            ' After the last word, typing starts again from the first word.
            If kk = 0 Then
                bas = 0
                kk = w + 1
            End If
            Label10.Text = pu
            ' Clearing the box raises TextChanged again; without the space it only selects the
            ' next word.
            sontus = ""
            RichTextBox2.Text = ""
        End If
        If kl = 0 Then
            If kk > 1 Then
                bit = InStr(bas + 1, RichTextBox1.Text, " ")
            Else
                bit = Len(RichTextBox1.Text)
            End If
            RichTextBox1.SelectionStart = bas
            uz = bit - bas
            RichTextBox1.SelectionLength = uz
            RichTextBox1.SelectionColor = Color.Blue
            Label6.Text = Mid(RichTextBox1.Text, bas + 1, uz)
        End If

    End Sub

    Private Sub RichTextBox2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox2.KeyDown
        ' Sets the colour back to aqua before KeyPress decides it, and makes sure the timer runs.
        RichTextBox2.ReadOnly = False
        RichTextBox2.BackColor = Color.Aqua
        Timer1.Enabled = True
        bektus = Mid(Label6.Text, kn + 1, 1)
    End Sub

    Private Sub ListBox2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListBox2.MouseClick
        ' bul reloads the current text and resets the counters. Val turns a non-numeric item into
        ' 0.
        bul()
        r = (Val(ListBox2.SelectedItem) * 60)
        Label2.Text = r
        RichTextBox2.Focus()
        ts = r

    End Sub

    Private Sub ListBox2_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListBox2.MouseDoubleClick
        bul()
        r = (Val(ListBox2.SelectedItem) * 60)
        Label2.Text = r
        RichTextBox2.Focus()
        ts = r
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        bul()
        r = (Val(ListBox2.SelectedItem) * 60)
        Label2.Text = r
        RichTextBox2.Focus()
        ts = r


    End Sub

    ''' <summary>
    ''' ETK2 becomes the sum of ETK1's character codes times the number that Val reads from ETK3's
    ''' characters 6 to 9. For ETK1 "5O1B6O2B7O3B8O4B", the codes add up to 1000; with ETK3
    ''' "4536-2718", ETK2 is 2718000.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        ETK2.Text = ""
        ETK3.Text = ""

        GetMACAddress()
        For I = 1 To Len(ETK1.Text)
            hr = (Mid(ETK1.Text, I, 1))
            ETK2.Text = Val(ETK2.Text) + Asc(hr)
        Next

        ETK2.Text = Val(ETK2.Text) * Val(Mid(ETK3.Text, 6, 4))

        ' ma is set only in etkin, which Load runs first.
        ma1 = Mid(ma, 9, 1) + Mid(ma, 8, 1) + Mid(ma, 7, 1) + Mid(ma, 6, 1)

        Dim etkk As String = InputBox("Aşağıdaki sayıları TELRAVIA'e Okuyunuz" + vbCr + "(Tel:000 0000000) :" + vbCr + ETK1.Text + vbCr + ETK3.Text + "-" + ma1 + " - " + ETK2.Text, "", "")
        ' Activation succeeds only when the entered text exactly equals ETK2.
        If etkk = ETK2.Text Then
            bag.Open()
            ' Only MNUM and STAR are parameters. MAKDERS and MAKMETIN get the literal values 9999
            ' and 999.
            sorgu = "INSERT INTO AYR (MNUM,STAR,MAKDERS,MAKMETIN) VALUES (?,?,"
            sorgu = sorgu & 9999 & ","
            sorgu = sorgu & 999 & ")"

            komut = New OleDbCommand(sorgu, bag)
            komut.Parameters.AddWithValue("@MNUM", ma1)
            komut.Parameters.AddWithValue("@STAR", CStr(System.DateTime.Today))
            komut.ExecuteNonQuery()
            bag.Close()
            Button20.Text = " Etkinleştirildi"
            Button20.Enabled = False
            MsgBox("Etkinleştirme Başarılı")
        Else
            MsgBox("Etkinleştirme Başarısız Sisteminizi Kontrol Ediniz")
        End If
    End Sub

    Private Sub RichTextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        ' When any of these three control characters is pressed in the practice text, the
        ' clipboard is replaced with a fixed notice string.
        If Asc(e.KeyChar) = 23 Or Asc(e.KeyChar) = 24 Or Asc(e.KeyChar) = 3 Then
            Clipboard.Clear()
            Clipboard.SetText("Telravia Eğitim Kurumları (000) 000 0 000 - http://www.telravia.example")
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Button2.Visible = False
        Me.Refresh()
        ' Moves to the next text number before the last one, skn. After the last it goes back to
        ' the first text. bul then loads it.
        If Val(ListBox1.SelectedItem) < skn Then
            ' Changing SelectedIndex raises SelectedIndexChanged, which rebuilds sorgu for the new
            ' number before bul loads it.
            ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
        Else
            ListBox1.SelectedIndex = 0
        End If
        bul()

        RichTextBox2.Enabled = True
        RichTextBox1.DeselectAll()
        RichTextBox1.ForeColor = Color.Black
        Label19.Text = ""

    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.telravia.example")
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Reloads the current text so that the punctuation setting takes effect at once.
        sorgu = "SELECT * FROM SERMETIN WHERE NUM=" + ListBox1.SelectedItem
        If RadioButton2.Checked = True Then
            sorgu = "SELECT * FROM MULAKAT WHERE NUM=" + ListBox1.SelectedItem
        End If
        bul()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Scrolls every page the browser finishes loading to the same fixed offset.
        WebBrowser1.Document.Window.ScrollTo(5, 270)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.telravia.example")
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Reuses sorgu unchanged, so the same text is reloaded with the new case setting.
        bul()
    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click

        Form1.Show()

        Form1.Focus()

    End Sub

    ''' <summary>
    ''' Reads the first IP-enabled MAC address into ma and ETK4 and derives ma1. It then reads the
    ''' AYR row for ma1 and keeps its second column in metin. If that read fails, metin stays empty
    ''' and control goes to L0. Finally it sets skn to the highest NUM in the active table.
    ''' </summary>
    Function etkin()
        Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim MacAddress As String = String.Empty
        Dim DR As OleDbDataReader

        For Each mo As ManagementObject In moc
            If (MacAddress = String.Empty) Then
                If CBool(mo("IPEnabled")) Then MacAddress = mo("MacAddress").ToString()
            End If
            mo.Dispose()
        Next
        MacAddress = MacAddress.Replace(":", "")

        metin = ""
        ma = MacAddress
        ETK4.Text = ma
        ma1 = Mid(ma, 9, 1) + Mid(ma, 8, 1) + Mid(ma, 7, 1) + Mid(ma, 6, 1)
        On Error GoTo L0
        sorgu = "SELECT * FROM AYR WHERE MNUM=?"

        bag.Open()
        komut = New OleDbCommand(sorgu, bag)
        komut.Parameters.AddWithValue("@MNUM", ma1)
        DR = komut.ExecuteReader()
        DR.Read()
        metin = DR(1).ToString
L0:
        sorgu = "SELECT MAX(NUM) FROM SERMETIN"
        If RadioButton2.Checked = True Then
            sorgu = "SELECT MAX(NUM) FROM MULAKAT"
        End If
        komut = New OleDbCommand(sorgu, bag)
        skn = komut.ExecuteScalar()

        bag.Close()
        ' The form counts as activated only when the stored value equals ma1. Otherwise ListBox1
        ' offers only texts 1 to 3.
        If metin = ma1 Then
            Button20.Text = " Etkinleştirildi"
            Button20.Enabled = False
        Else
            skn = 3

        End If
    End Function

    Private Sub CheckBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            Panel2.Visible = False
        Else
            Panel2.Visible = True
        End If
    End Sub

    Function bul1()
        ' The query has no WHERE clause, so the grid shows the stored runs for every e-mail.
        Dim sorgu As String = "SELECT * FROM KULMETIN"

        bag.Open()
        komut = New OleDbCommand(sorgu, bag)
        Dim DR As OleDbDataReader = komut.ExecuteReader()

        ' One grid row per result: METINNO, MSURE, DOGRU, YANLIS and TARIH.
        DataGridView1.Rows.Clear()
        Do While DR.Read
            DataGridView1.Rows.Add(DR(2), DR(3), DR(4), DR(5), DR(6))
        Loop


        bag.Close()
    End Function

  

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        sorgu = "SELECT * FROM SERMETIN WHERE NUM=" + ListBox1.SelectedItem
        bul()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' The active table decides which text set is loaded. skn is set only at load.
        sorgu = "SELECT * FROM MULAKAT WHERE NUM=" + ListBox1.SelectedItem
        bul()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        derssirala.Show()
    End Sub
End Class
