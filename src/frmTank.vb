' Saves one row of readings, a date and nine values, to the Niveles table of an OleDb database.
' Load only builds the shared connection, a SELECT * adapter, an empty DataTable and a DataSet.
' Nothing touches the database until btnGuardar_Click, which opens and closes the connection as a
' test, then opens it again, fills the table, adds the new row and lets an OleDbCommandBuilder
' produce the INSERT that Update runs. limpiarValores empties every text box declared here and
' serves both the reset button and the close button. A list box brings the tab control named after
' its entry to the front, and seven more KeyPress filters hold TextBox45 to TextBox51 to two
' decimals.
Imports System.Data.OleDb
Imports System.Data

Partial Public Class frmTank
    Inherits System.Windows.Forms.Form

    'establecer una conexion a la BD
    Dim conexion As OleDbConnection

    ''' <summary>
    ''' Gets the existing Niveles rows and the new one in btnGuardar_Click, and is replaced by a new
    ''' table at the end of every attempt.
    ''' </summary>
    Dim dt As DataTable
    Dim ds As DataSet
    ''' <summary>
    ''' Its SELECT * FROM Niveles gives Fill the columns and gives the command builder the table and
    ''' columns from which it writes the INSERT.
    ''' </summary>
    Dim dA As OleDbDataAdapter

    ''' <summary>
    ''' Its Text goes into the Dia column, and focus returns to it after the reset prompt.
    ''' </summary>
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses of the KeyPress filters attach to these boxes;
    ''' only TextBox1 to TextBox9 are saved, and limpiarValores clears them all.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Sets the fields btnGuardar_Click relies on, with the connection string from the application
    ''' settings; no connection is opened yet, so a wrong path shows up only on saving.
    ''' </summary>
    Private Sub frmTank_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        conexion = New OleDbConnection(My.Settings.BDALMConnectionString)
        dA = New OleDbDataAdapter("SELECT * FROM Niveles", conexion)
        dt = New DataTable
        ds = New DataSet
    End Sub

    ''' <summary>
    ''' Controls looks only among the form's direct children by Name, so each tab control must sit
    ''' on the form itself under "XTC" plus its entry's text.
    ''' </summary>
    Private Sub ListBoxControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxControl1.SelectedIndexChanged
        ' Each entry is named after its tab control, which comes to the front.
        Me.Controls("XTC" & ListBoxControl1.SelectedItem).BringToFront()
    End Sub

    ''' <summary>
    ''' Accepts digits and one decimal point with at most two digits after it; control keys such as
    ''' Backspace always pass. For example, typing 4 after "12.3" gives "12.34", and any further
    ''' digit or point at its end is then rejected; a digit before the point or over a selection
    ''' still goes in.
    ''' </summary>
    Private Sub TextBox45_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox45.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox45.Text.Contains(".") Then
                    If TextBox45.Text.Split("."c)(1).Length < 2 Or TextBox45.SelectionStart <= TextBox45.Text.IndexOf(".") Or TextBox45.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter as TextBox45_KeyPress: in "4.5" with the caret at the end, "0" gives "4.50" and
    ''' a further digit is refused.
    ''' </summary>
    Private Sub TextBox46_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox46.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox46.Text.Contains(".") Then
                    If TextBox46.Text.Split("."c)(1).Length < 2 Or TextBox46.SelectionStart <= TextBox46.Text.IndexOf(".") Or TextBox46.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A selection lets a digit through after two decimals: with "50" selected in "4.50", "7" gives
    ''' "4.7".
    ''' </summary>
    Private Sub TextBox47_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox47.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox47.Text.Contains(".") Then
                    If TextBox47.Text.Split("."c)(1).Length < 2 Or TextBox47.SelectionStart <= TextBox47.Text.IndexOf(".") Or TextBox47.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A box still empty takes a leading "." and then up to two digits, as in ".25".
    ''' </summary>
    Private Sub TextBox48_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox48.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox48.Text.Contains(".") Then
                    If TextBox48.Text.Split("."c)(1).Length < 2 Or TextBox48.SelectionStart <= TextBox48.Text.IndexOf(".") Or TextBox48.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A caret placed just before the point of "6.25" counts as the whole-number side, so "1" gives
    ''' "61.25".
    ''' </summary>
    Private Sub TextBox49_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox49.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox49.Text.Contains(".") Then
                    If TextBox49.Text.Split("."c)(1).Length < 2 Or TextBox49.SelectionStart <= TextBox49.Text.IndexOf(".") Or TextBox49.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Minus, comma and letters are refused at the last Else, so only unsigned values with a period
    ''' can be typed.
    ''' </summary>
    Private Sub TextBox50_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox50.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox50.Text.Contains(".") Then
                    If TextBox50.Text.Split("."c)(1).Length < 2 Or TextBox50.SelectionStart <= TextBox50.Text.IndexOf(".") Or TextBox50.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Contains guards the Split: without a period, splitting on "."c gives one element and index 1
    ''' would not exist.
    ''' </summary>
    Private Sub TextBox51_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox51.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox51.Text.Contains(".") Then
                    If TextBox51.Text.Split("."c)(1).Length < 2 Or TextBox51.SelectionStart <= TextBox51.Text.IndexOf(".") Or TextBox51.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole program right after the boxes are cleared, not just this form.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        limpiarValores()
        End
    End Sub

    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click
        ' MsgBox returns the button pressed; Yes empties every box for new entries, No keeps the
        ' values and shows a reminder, and both return focus to the date.
        Dim result As Integer = MsgBox("¿Desea agregar nuevos niveles?", MsgBoxStyle.YesNo, "Importante")
        If (result = MsgBoxResult.Yes) Then
            limpiarValores()
            DateEdit1.Focus()
        Else
            MsgBox("Revisar Niveles, temperatura y guardar valores para crear Tank Sock", MsgBoxStyle.Information)
            DateEdit1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Clear on each box empties its Text without raising KeyPress; the date in DateEdit1 is left
    ''' as it was.
    ''' </summary>
    Sub limpiarValores()

        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        TextBox6.Clear()
        TextBox7.Clear()
        TextBox8.Clear()
        TextBox9.Clear()
        TextBox10.Clear()
        TextBox11.Clear()
        TextBox12.Clear()
        TextBox13.Clear()
        TextBox14.Clear()
        TextBox15.Clear()
        TextBox16.Clear()
        TextBox17.Clear()
        TextBox19.Clear()
        TextBox20.Clear()
        TextBox21.Clear()
        TextBox22.Clear()
        TextBox23.Clear()
        TextBox24.Clear()
        TextBox25.Clear()
        TextBox26.Clear()
        TextBox27.Clear()
        TextBox28.Clear()
        TextBox29.Clear()
        TextBox30.Clear()
        TextBox31.Clear()
        TextBox32.Clear()
        TextBox33.Clear()
        TextBox34.Clear()
        TextBox35.Clear()
        TextBox36.Clear()
        TextBox37.Clear()
        TextBox38.Clear()
        TextBox39.Clear()
        TextBox40.Clear()
        TextBox41.Clear()
        TextBox42.Clear()
        TextBox43.Clear()
        TextBox44.Clear()
        TextBox45.Clear()
        TextBox46.Clear()
        TextBox47.Clear()
        TextBox48.Clear()
        TextBox49.Clear()
        TextBox50.Clear()
        TextBox51.Clear()

    End Sub

    ''' <summary>
    ''' A connection test comes first, then fill, append one row and Update through a generated
    ''' INSERT; dt is renewed whatever happens.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        'conectar a la BD
        Try
            ' Opened and closed once only to test the path; any failure closes the form and
            ' returns before anything is read.
            conexion.Open()
            MsgBox("successful connection", MsgBoxStyle.Information, "Atención")
            conexion.Close()
        Catch ex As Exception
            MsgBox("the path BD was not found.. ......", MsgBoxStyle.Critical, "Error")
            Me.Close()
            conexion.Close()
            Exit Sub
        End Try

        ' Opened again for the adapter; Fill and Update leave a connection that was already open
        ' still open, so the Finally below closes it, whether or not the save goes through.
        conexion.Open()

        Try
            ' A DataTable can belong to only one DataSet, so dt is a fresh table here, made by Load or
            ' by the save before.
            ds.Tables.Add(dt)
            ' Fill loads every row of Niveles into dt and gives it the table's columns; without
            ' them the Item assignments below would throw.
            dA.Fill(dt)

            Dim dr As DataRow
            dr = dt.NewRow

            With dr
                ' Values are given as text; one that the column's type can't take throws here and
                ' is reported by the Catch, before anything is written.
                .Item("Dia") = DateEdit1.Text
                ' Only TextBox1 to TextBox9 are written, to V-150A to V-150I; no other box is
                ' stored by this method.
                .Item("V-150A") = TextBox1.Text
                .Item("V-150B") = TextBox2.Text
                .Item("V-150C") = TextBox3.Text
                .Item("V-150D") = TextBox4.Text
                .Item("V-150E") = TextBox5.Text
                .Item("V-150F") = TextBox6.Text
                .Item("V-150G") = TextBox7.Text
                .Item("V-150H") = TextBox8.Text
                .Item("V-150I") = TextBox9.Text

            End With

            ' Rows.Add marks the row as Added while the filled rows stay Unchanged, so Update
            ' sends one INSERT and leaves existing rows alone.
            dt.Rows.Add(dr)

            ' The builder hooks dA and derives the INSERT from its SELECT; Using disposes it after
            ' Update.
            Using cb As New OleDbCommandBuilder(dA)
                dA.Update(dt)
                ' The Finally closes the connection again; closing an OleDbConnection that is
                ' already closed does not throw.
                conexion.Close()
                MsgBox("Base de datos actualizados")
            End Using
        Catch ex As Exception
            ' Text that a column can't take, or a failed Update, is shown and the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        Finally
            ' Runs after success and failure alike, so a row that failed to save is not carried
            ' into the next attempt's table.
            dt = New DataTable
            conexion.Close()
        End Try

    End Sub

End Class
