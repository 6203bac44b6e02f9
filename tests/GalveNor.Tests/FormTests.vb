Imports System.Reflection
Imports Xunit

''' <summary>
''' xUnit makes a new FormTests for each test and disposes it afterwards, so every test gets its own
''' frmTank. Showing the form and pumping messages runs its Load before any test touches the
''' controls.
''' </summary>
Public Class FormTests
    Implements IDisposable

    Private ReadOnly form As New frmTank()

    Public Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Types the keys into the box as the user would: each goes through the box's KeyPress, and
    ''' a key that no handler refuses is added to the text (Backspace removes the last character),
    ''' and the caret stays at its end.
    ''' </summary>
    Private Shared Sub Type(box As TextBox, keys As String)
        ' OnKeyPress is protected, so it is called through reflection. It raises the box's
        ' KeyPress, and a handler refuses a key by setting Handled.
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each key In keys
            Dim e As New KeyPressEventArgs(key)
            onKeyPress.Invoke(box, {e})
            If e.Handled Then Continue For
            ' Backspace expects a non-empty box, because Remove is given Length - 1.
            box.Text = If(key = ControlChars.Back, box.Text.Remove(box.Text.Length - 1), box.Text & key)
            box.SelectionStart = box.Text.Length
        Next
    End Sub

    Private Function LevelBoxes() As IEnumerable(Of TextBox)
        ' These are TextBox1 to TextBox51 without TextBox18, 50 boxes in all. Find searches into
        ' the tab pages, and Single fails if a name is missing or repeated.
        Return Enumerable.Range(1, 51).Where(Function(n) n <> 18).Select(Function(n) CType(form.Controls.Find("TextBox" & n, True).Single(), TextBox))
    End Function

    <Fact>
    Public Sub Opens_as_Tank_Stock_with_its_panes_and_buttons()
        Assert.True(form.Visible)
        Assert.Equal("Tank Stock", form.Text)
        Assert.Equal({"XTCLevel", "XTCTemperature", "XTCInventario"},
                     form.Controls.OfType(Of DevExpress.XtraTab.XtraTabControl)().Select(Function(c) c.Name))
        Assert.Equal({"Propane", "Butane", "HAL", "Off Spec"}, form.XTCLevel.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
        Assert.Equal({"Save", "Erase", "Cancel"}, {form.btnGuardar.Text, form.btnBorrar.Text, form.btnCerrar.Text})
    End Sub

    <Theory>
    <InlineData("TextBox3")>
    <InlineData("TextBox45")>
    Public Sub Level_box_takes_digits_one_point_and_two_decimals(name As String)
        Dim box = CType(form.Controls.Find(name, True).Single(), TextBox)
        ' Traced: 1 is kept and a is refused, then 2 is kept. The first point is kept and the
        ' second refused. 3 and 4 are kept, and 5 is refused as a third decimal. Backspace drops
        ' the 4, and 7 gives 12.37.
        Type(box, "1a2..345" & ControlChars.Back & "7")
        Assert.Equal("12.37", box.Text)
    End Sub

    <Fact>
    Public Sub Erase_Yes_clears_every_level_box_and_keeps_the_date()
        form.DateEdit1.Text = "15/12/2026"
        For Each box In LevelBoxes()
            box.Text = "12.5"
        Next
        Dim messages = Answering(AddressOf form.btnBorrar.PerformClick, "Yes")
        Assert.Equal({"¿Desea agregar nuevos niveles?"}, messages)
        Assert.All(LevelBoxes(), Sub(box) Assert.Equal("", box.Text))
        Assert.Equal("15/12/2026", form.DateEdit1.Text)
    End Sub

    <Fact>
    Public Sub Erase_No_keeps_the_boxes_and_shows_the_reminder()
        form.TextBox1.Text = "12.5"
        form.TextBox45.Text = "7"
        ' After No, the form opens a second box, which is answered with OK.
        Dim messages = Answering(AddressOf form.btnBorrar.PerformClick, "No", "OK")
        Assert.Equal({"¿Desea agregar nuevos niveles?", "Revisar Niveles, temperatura y guardar valores para crear Tank Sock"}, messages)
        Assert.Equal({"12.5", "7"}, {form.TextBox1.Text, form.TextBox45.Text})
    End Sub

    <Fact>
    Public Sub Choosing_a_pane_in_the_list_brings_its_tab_control_to_the_front()
        Assert.Equal({"Level", "Temperature", "Inventario"}, form.ListBoxControl1.Items.Cast(Of String)())
        For Each entry In {"Temperature", "Inventario", "Level"}
            form.ListBoxControl1.SelectedItem = entry
            ' The point is taken to lie where the three tab controls overlap, so GetChildAtPoint
            ' returns the one in front after each choice.
            Assert.Equal("XTC" & entry, form.GetChildAtPoint(New Point(300, 200)).Name)
        Next
    End Sub

End Class
