' Each test drives the real Form1 as a user does: it fills the boxes, checks the options and
' clicks the buttons, then reads what the form shows. The String tab joins lines with
' Environment.NewLine; the SQL tab writes CRLF.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test gets a fresh form and
    ''' no checkbox or text set by another test carries over.
    ''' </summary>
    Private ReadOnly form As New landeNex.Form1()

    Public Sub New()
        ' The form is shown before any control is touched, so the buttons and tabs are driven on a
        ' live window as a user would see it.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing after each test closes the window, so shown forms do not pile up across the
        ' run.
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Options must be set before calling this, because the click reads them at that moment. Output
    ''' is returned as lines, so the test does not depend on the Environment.NewLine join.
    ''' </summary>
    Private Function Format(ParamArray lines() As String) As String()
        form.Input_text_box.Lines = lines
        form.format_btn.PerformClick()
        Return form.Output_text_box.Lines
    End Function

    ''' <summary>
    ''' The SQL tab is selected first, as a user would before typing, and the output is read as one
    ''' string so the CRLF breaks are compared exactly.
    ''' </summary>
    Private Function FormatSql(table As String, names As String, values As String) As String
        form.TabControl1.SelectedTab = form.TabPage2
        form.table_TextBox.Text = table
        form.column_name_text_box.Text = names
        form.column_value_text_box.Text = values
        form.format2_btn.PerformClick()
        Return form.Output2_text_box.Text
    End Function

    ''' <summary>
    ''' This only fills the WHERE fields; the clause shows up in the next FormatSql call.
    ''' </summary>
    Private Sub CheckWhere(names As String, values As String)
        form.where_CheckBox.Checked = True
        form.where_name_text_box.Text = names
        form.where_value_text_box.Text = values
    End Sub

    <Fact>
    Public Sub CleansBlankLinesLineEdgesAndDuplicates()
        form.remove_blank_line_CheckBox.Checked = True
        form.remove_LTRIM_CheckBox.Checked = True
        form.remove_RTRIM_CheckBox.Checked = True
        form.remove_repeat_CheckBox.Checked = True

        ' With all four options, "  a " and " b" trim to "a" and "b", the empty and all-space
        ' lines are dropped, and the later "a" and "b" repeats are removed, leaving {"a", "b"} in
        ' first-seen order.
        Assert.Equal({"a", "b"}, Format("  a ", "", "   ", "b", "a", " b"))
    End Sub

    <Fact>
    Public Sub SortsAscendingOrDescendingAndCountsTheLines()
        form.asc_sort_CheckBox.Checked = True
        Assert.Equal({"apple", "pear"}, Format("pear", "apple"))
        ' The count label reports the two output lines.
        Assert.Equal("共 2 行", form.result_number_Label.Text)

        ' Ascending is unchecked first, so only the descending option decides the order.
        form.asc_sort_CheckBox.Checked = False
        form.desc_sort_CheckBox.Checked = True
        Assert.Equal({"pear", "fig", "apple"}, Format("apple", "pear", "fig"))
    End Sub

    <Fact>
    Public Sub AddsHeadAndTailToEveryLine()
        form.add_string_CheckBox.Checked = True
        form.head_TextBox.Text = "<"
        form.end_TextBox.Text = ">"

        Assert.Equal({"<a>", "<b>"}, Format("a", "b"))
    End Sub

    <Fact>
    Public Sub ReplacesWithThePairsInOrder()
        form.search_replace_CheckBox.Checked = True
        form.search_TextBox1.Text = "a"
        form.replace_TextBox1.Text = "b"
        form.search_TextBox2.Text = "b"
        form.replace_TextBox2.Text = "c"
        form.search_TextBox3.Text = "-"
        form.replace_TextBox3.Text = "+"

        ' Each pair works on the result of the one before. "a-b" becomes "b-b", then "c-c", then
        ' "c+c". "a" becomes "b", then "c".
        Assert.Equal({"c+c", "c"}, Format("a-b", "a"))
    End Sub

    <Fact>
    Public Sub JoinsLinesOrMakesInAndNotInLists()
        form.remove_break_CheckBox.Checked = True
        ' The lines are joined with nothing between them, so the count drops to one.
        Assert.Equal({"ab"}, Format("a", "b"))
        Assert.Equal("共 1 行", form.result_number_Label.Text)

        form.remove_break_CheckBox.Checked = False
        form.NOT_IN_CheckBox.Checked = True
        ' NOT IN drops the blank line, trims " O'b " and doubles its quote, while IN at the next
        ' check keeps the blank as ''.
        Assert.Equal({"NOT IN ('a', 'O''b')"}, Format("a", "", " O'b "))

        form.NOT_IN_CheckBox.Checked = False
        form.IN_CheckBox.Checked = True
        Assert.Equal({"IN ('a', '', 'O''b')"}, Format("a", "", " O'b "))
    End Sub

    <Fact>
    Public Sub StringTabButtonsCopyPasteAndClear()
        ' Copy, clear and paste make a round trip through the clipboard, so the paste must bring
        ' back "in".
        form.Input_text_box.Text = "in"
        form.Input_copy_btn.PerformClick()
        form.Input_clean_btn.PerformClick()
        Assert.Equal("", form.Input_text_box.Text)
        form.Input_paste_btn.PerformClick()
        Assert.Equal("in", form.Input_text_box.Text)

        Format("out")
        form.Output_copy_btn.PerformClick()
        Assert.Equal("out", Clipboard.GetText())
        form.Output_clean_btn.PerformClick()
        Assert.Equal("", form.Output_text_box.Text)
        ' Clearing the output also empties the line count.
        Assert.Equal("", form.result_number_Label.Text)

        ' Four clean buttons cover eight boxes: the search and replace buttons each clear all
        ' three of their boxes.
        Dim boxes = {form.head_TextBox, form.end_TextBox, form.search_TextBox1, form.search_TextBox2,
                     form.search_TextBox3, form.replace_TextBox1, form.replace_TextBox2, form.replace_TextBox3}
        For Each box In boxes
            box.Text = "x"
        Next
        form.head_clean_btn.PerformClick()
        form.end_clean_btn.PerformClick()
        form.search_clean_btn.PerformClick()
        form.replace_clean_btn.PerformClick()
        For Each box In boxes
            Assert.Equal("", box.Text)
        Next
    End Sub

    <Fact>
    Public Sub InsertsOneRowPerValueLineWithATab()
        ' The "no tab" line has no tab, so it adds no row. Rows are separated by "," and the last
        ' ends with ";". O'Brien's quote is doubled.
        Assert.Equal("INSERT INTO t (Id, Name)" & vbCrLf & "VALUES" & vbCrLf &
                     "('1', 'Tom')," & vbCrLf & "('2', 'O''Brien');",
                     FormatSql("t", "Id" & vbTab & "Name", "1" & vbTab & "Tom" & vbCrLf & "no tab" & vbCrLf & "2" & vbTab & "O'Brien"))
    End Sub

    <Fact>
    Public Sub UpdatesFromTheFirstLinesWithWhere()
        ' RadioButton2 picks UPDATE. No button is set in the INSERT test, so INSERT is the form's
        ' starting mode.
        form.RadioButton2.Checked = True
        CheckWhere("Id" & vbTab & "Name", "1" & vbTab & "O'Brien")

        ' The table name " t " is trimmed, and only the first line of names and values feeds SET.
        ' The second lines "x" and "9" are ignored.
        Assert.Equal("UPDATE t" & vbCrLf & "SET Id = '1' , Name = 'O''Brien'" & vbCrLf & "WHERE Id = '1' AND Name = 'O''Brien';",
                     FormatSql(" t ", "Id" & vbTab & "Name" & vbCrLf & "x", "1" & vbTab & "O'Brien" & vbCrLf & "9"))
    End Sub

    <Fact>
    Public Sub UpdateWithFewerValuesThanNamesKeepsWhatWasBuilt()
        form.RadioButton2.Checked = True

        ' With a name but no value for it, the statement ends with what was built so far: "SET Id
        ' = '1' , ;".
        Assert.Equal("UPDATE t" & vbCrLf & "SET Id = '1' , ;", FormatSql("t", "Id" & vbTab & "Name", "1"))
    End Sub

    <Fact>
    Public Sub DeletesWithOrWithoutWhere()
        form.RadioButton3.Checked = True
        ' With no WHERE, the DELETE still ends on its own CRLF and ";" line.
        Assert.Equal("DELETE FROM t" & vbCrLf & ";", FormatSql("t", "", ""))

        CheckWhere("Id", "1")
        Assert.Equal("DELETE FROM t" & vbCrLf & "WHERE Id = '1';", FormatSql("t", "", ""))
    End Sub

    <Fact>
    Public Sub SqlTabButtonsPasteCopyAndClear()
        form.TabControl1.SelectedTab = form.TabPage2
        ' One tab-separated line is pasted into all four boxes, so the later INSERT gets two names
        ' and one matching value row.
        Clipboard.SetText("Id" & vbTab & "Name")
        Dim pasteButtons = {form.column_name_paste_btn, form.column_value_paste_btn, form.where_name_paste_btn, form.where_value_paste_btn}
        Dim boxes = {form.column_name_text_box, form.column_value_text_box, form.where_name_text_box, form.where_value_text_box}
        For Each button In pasteButtons
            button.PerformClick()
        Next
        For Each box In boxes
            Assert.Equal("Id" & vbTab & "Name", box.Text)
        Next

        form.table_TextBox.Text = "t"
        form.format2_btn.PerformClick()
        form.output2_copy_btn.PerformClick()
        Assert.Equal(form.Output2_text_box.Text, Clipboard.GetText())
        Assert.StartsWith("INSERT INTO t (Id, Name)", Clipboard.GetText())

        For Each button In {form.table_clean_btn, form.column_name_clean_btn, form.column_value_clean_btn,
                            form.where_name_clean_btn, form.where_value_clean_btn, form.Output2_clean_btn}
            button.PerformClick()
        Next
        For Each box In boxes.Concat({form.table_TextBox, form.Output2_text_box})
            Assert.Equal("", box.Text)
        Next
    End Sub

    <Fact>
    Public Sub TheStartOpensForm1WithItsIcon()
        Dim app = Global.landeNex.My.MyProject.Application
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' OnCreateMainForm is a non-public member of the application object, so it is called by
        ' reflection to build the main form as at start-up.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        ' Public is added to the flags because MainForm is read here as a public property.
        Dim mainForm = CType(app.GetType().GetProperty("MainForm", flags Or Reflection.BindingFlags.Public).GetValue(app), Form)

        Assert.IsType(Of landeNex.Form1)(mainForm)
        Assert.NotNull(mainForm.Icon)
    End Sub
End Class
