' Lets a user reorder the text lines of one of two Access tables, QKLV or FKLV, picked by two
' radio buttons, in a grid whose column 0 holds each line's NUM and column 1 its METIN text.
' verioku fills the grid and sets skn, the count that every button checks its rows against. The
' cell events set satirno, the row that the up and down buttons move. Each move swaps the text of
' two neighbouring rows and writes both to the table at once, while Button3 writes every row back.
' All database work shares one connection, bag, which each step opens and closes.
Imports System.Data.OleDb
Public Class derssirala
    ''' <summary>
    ''' Index of the picked row. verioku sets it to 10, and each move follows the moved line by one
    ''' row.
    ''' </summary>
    Dim satirno As Integer
    Dim tut, tut1 As String

    ''' <summary>
    ''' Index of the neighbour row that the picked row swaps its text with.
    ''' </summary>
    Dim ysatir As Integer
    ''' <summary>
    ''' |DataDirectory| is filled in at run time, so the database file is looked up under the
    ''' application's data directory.
    ''' </summary>
    Dim bagcum As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\app_data\ozbimonparmak.mdb"
    Dim bag As New OleDbConnection(bagcum)
    Dim komut As New OleDbCommand
    Dim sorgu As String
    Dim nm, nm1 As Integer
    Dim skn As Integer
    Dim cmd As OleDbCommand

    Private Sub derssirala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        verioku()
    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter, DataGridView1.CellClick
        ' A click in a row, also on the current cell, or an arrow key picks the row, and satirno is
        ' the row that the up and down buttons move.
        satirno = e.RowIndex
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' For example, satirno 5 gives ysatir 4. The first row, 0, stays where it is, and the
        ' empty new row, skn, is no line.
        If satirno >= skn Then Exit Sub
        If satirno > 0 Then ysatir = satirno - 1 Else ysatir = satirno
        ' Only the text moves, and NUM stays in column 0 of its row. With NUM 3 holding a above
        ' NUM 4 holding b, moving row 1 up writes b to NUM 3 and a to NUM 4, so the stored order
        ' follows NUM.
        tut = DataGridView1.Rows(satirno).Cells(1).Value
        tut1 = DataGridView1.Rows(ysatir).Cells(1).Value
        DataGridView1.Rows(ysatir).Cells(1).Value = tut
        DataGridView1.Rows(satirno).Cells(1).Value = tut1
        nm = DataGridView1.Rows(ysatir).Cells(0).Value
        nm1 = DataGridView1.Rows(satirno).Cells(0).Value
        ' A connection that a failed update left open is closed before it is opened again.
        bag.Close()
        bag.Open()
        ' If neither radio button is checked, sorgu keeps the text it had last.
        If RadioButton1.Checked = True Then sorgu = "UPDATE qklv SET METIN=? WHERE NUM=?"
        If RadioButton2.Checked = True Then sorgu = "UPDATE fklv SET METIN=? WHERE NUM=?"
        cmd = New OleDbCommand(sorgu, bag)
        cmd.Parameters.AddWithValue("METIN", tut)
        cmd.Parameters.AddWithValue("NUM", nm)
        cmd.ExecuteNonQuery()

        If RadioButton1.Checked = True Then sorgu = "UPDATE qklv SET METIN=? WHERE NUM=?"
        If RadioButton2.Checked = True Then sorgu = "UPDATE fklv SET METIN=? WHERE NUM=?"
        cmd = New OleDbCommand(sorgu, bag)
        cmd.Parameters.AddWithValue("METIN", tut1)
        cmd.Parameters.AddWithValue("NUM", nm1)
        cmd.ExecuteNonQuery()

        bag.Close()
        ' The selection moves with the text, and satirno follows it, so pressing again keeps
        ' moving the same line.
        DataGridView1.Rows(satirno).Cells(1).Selected = False
        DataGridView1.Rows(ysatir).Cells(1).Selected = True
        If satirno > 0 Then satirno = satirno - 1
        ' Rows 6 to skn - 6 scroll so that the line sits five rows below the top. For example,
        ' satirno 12 shows row 7 first.
        If satirno < skn - 5 And satirno > 5 Then DataGridView1.FirstDisplayedScrollingRowIndex = satirno - 5


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The last row, skn - 1, stays where it is.
        If satirno >= skn Then Exit Sub
        If satirno < skn - 1 Then ysatir = satirno + 1 Else ysatir = satirno
        tut = DataGridView1.Rows(satirno).Cells(1).Value
        tut1 = DataGridView1.Rows(ysatir).Cells(1).Value
        DataGridView1.Rows(ysatir).Cells(1).Value = tut
        DataGridView1.Rows(satirno).Cells(1).Value = tut1
        nm = DataGridView1.Rows(ysatir).Cells(0).Value
        nm1 = DataGridView1.Rows(satirno).Cells(0).Value
        bag.Close()
        bag.Open()
        If RadioButton1.Checked = True Then sorgu = "UPDATE qklv SET METIN=? WHERE NUM=?"
        If RadioButton2.Checked = True Then sorgu = "UPDATE fklv SET METIN=? WHERE NUM=?"
        cmd = New OleDbCommand(sorgu, bag)
        cmd.Parameters.AddWithValue("METIN", tut)
        cmd.Parameters.AddWithValue("NUM", nm)
        cmd.ExecuteNonQuery()

        If RadioButton1.Checked = True Then sorgu = "UPDATE qklv SET METIN=? WHERE NUM=?"
        If RadioButton2.Checked = True Then sorgu = "UPDATE fklv SET METIN=? WHERE NUM=?"
        cmd = New OleDbCommand(sorgu, bag)
        cmd.Parameters.AddWithValue("METIN", tut1)
        cmd.Parameters.AddWithValue("NUM", nm1)
        cmd.ExecuteNonQuery()

        bag.Close()
        DataGridView1.Rows(satirno).Cells(1).Selected = False
        DataGridView1.Rows(ysatir).Cells(1).Selected = True
        ' satirno moves down with the line but never past skn - 1.
        If satirno < skn - 1 Then satirno = satirno + 1
        If satirno < skn - 5 And satirno > 5 Then DataGridView1.FirstDisplayedScrollingRowIndex = satirno - 5
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        bag.Close()
        ' Writes every loaded row, 0 to skn - 1, back by its NUM, opening and closing the
        ' connection for each row. With skn 0 nothing is written.
        For i = 0 To skn - 1
            bag.Open()
            tut = DataGridView1.Rows(i).Cells(1).Value
            nm = DataGridView1.Rows(i).Cells(0).Value
            If RadioButton1.Checked = True Then sorgu = "UPDATE qklv SET METIN=? WHERE NUM=?"
            If RadioButton2.Checked = True Then sorgu = "UPDATE fklv SET METIN=? WHERE NUM=?"
            Dim cmd As OleDbCommand
            cmd = New OleDbCommand(sorgu, bag)
            cmd.Parameters.AddWithValue("METIN", tut)
            cmd.Parameters.AddWithValue("NUM", nm)
            cmd.ExecuteNonQuery()
            bag.Close()
        Next
        MsgBox("İşlem Tamam")
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Switching tables reloads the grid from the newly chosen table.
        verioku()

    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        verioku()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the chosen table and resets skn and satirno.
    ''' </summary>
    Function verioku()
        ' CheckedChanged fires inside InitializeComponent, before the grid has its columns; the
        ' Load event loads the grid then.
        If DataGridView1.ColumnCount = 0 Then Exit Function
        If RadioButton1.Checked = True Then sorgu = "SELECT * FROM QKLV"
        If RadioButton2.Checked = True Then sorgu = "SELECT * FROM FKLV"
        satirno = 10
        bag.Close()
        bag.Open()
        komut = New OleDbCommand(sorgu, bag)
        Dim okuma As OleDbDataReader = komut.ExecuteReader
        ' Grid rows 0 to skn - 1 hold the table's lines, and skn is the number of lines loaded.
        DataGridView1.Rows.Clear()
        skn = 0
        Do While okuma.Read()
            ' The table's first two columns fill cells 0 and 1, so its first column is the NUM
            ' that the updates match on. Rows arrive in the order the reader returns them, as the
            ' query has no ORDER BY.
            DataGridView1.Rows.Add(okuma(0), okuma(1))
            skn = skn + 1
        Loop
        bag.Close()

    End Function
End Class
