''' <summary>
''' Windows Forms tool with two independent workflows. The first takes the lines of Input_text_box
''' through a fixed chain of optional steps chosen by check boxes, and shows the result in
''' Output_text_box. The second builds an INSERT, UPDATE or DELETE statement from tab-separated
''' column names and values, and shows it in Output2_text_box. The formatting chain keeps its state
''' in outputList (current lines) and outputString (their joined text). Each step reads the result
''' of the step before it, so the order of the If blocks decides the output.
''' </summary>
Public Class Form1
    '----按下運行後要顯示在Output裡面的內容字串集合(備用)----
    Private outputList As New List(Of String)
    ''' <summary>
    ''' Joined form of outputList. Most steps rejoin it so it matches outputList, but
    ''' search/replace, break removal and IN/NOT IN change only this string.
    ''' </summary>
    Private outputString As String = String.Empty

    '----分段時會使用到的類別字串集合(備用)----
    ''' <summary>
    ''' tempList is cleared at the start of every step, so each step copies it with ToList before
    ''' handing it to outputList. Assigning tempList directly would let the next Clear empty
    ''' outputList as well.
    ''' </summary>
    Private tempList As New List(Of String)
    ''' <summary>
    ''' Scratch buffer for the IN / NOT IN list. It is reset to empty before each use.
    ''' </summary>
    Private tempString As String = String.Empty

    '----分段句型專用----
    Private outputList2 As New List(Of String)
    ''' <summary>
    ''' Accumulates the INSERT statement. It is reassigned, not appended, at the start of each
    ''' INSERT build.
    ''' </summary>
    Private outputString2 As String = String.Empty

    '----分段時會使用到的類別字串集合(備用)----
    Private tempList2 As New List(Of String)
    Private tempString2 As String = String.Empty

    '格式化
    Private Sub format_btn_Click(sender As Object, e As EventArgs) Handles format_btn.Click
        ' Input that is empty or only whitespace is rejected with a message box, and the output is
        ' left untouched.
        If Not String.IsNullOrEmpty(Input_text_box.Text.Trim) Then
            '先清除所有String集合
            outputList.Clear()
            Dim arrName As String() = Input_text_box.Lines
            Dim Name As String
            For Each Name In arrName
                outputList.Add(Name)
            Next

            '----把輸出內容字串集合改為字串----
            outputString = String.Join(Environment.NewLine, outputList.ToArray)

            '----去除空白行----
            If remove_blank_line_CheckBox.Checked Then

                '----清空暫放集合----
                tempList.Clear()

                '----將outputList集合裡所有不是空白列的項目，逐一加入tempList集合----
                For Each t As String In outputList
                    ' Drops lines that are empty or whitespace-only. A line of spaces counts as
                    ' blank.
                    If Not String.IsNullOrEmpty(t.Trim) Then
                        tempList.Add(t)
                    End If
                Next

                '----結合完後，把tempList集合照樣傳回outputList集合----
                outputList = tempList.ToList()

                '----重新把輸出內容字串集合改為字串----
                outputString = String.Join(Environment.NewLine, outputList.ToArray)
            End If

            '----加字(行尾及行頭)----
            If add_string_CheckBox.Checked Then

                '----清空暫放集合----
                tempList.Clear()

                '----逐一為每一行加入頭和尾，加入完後將其放到暫存集合tempList----
                For Each t As String In outputList
                    ' Wraps every line, blank ones included, in the head and end text. For
                    ' example, head "(" and end ")" turn "abc" into "(abc)".
                    tempList.Add(head_TextBox.Text + t + end_TextBox.Text)
                Next

                '----結合完後，把tempList集合照樣傳回outputList集合----
                outputList = tempList.ToList()

                '----重新把輸出內容字串集合改為字串----
                outputString = String.Join(Environment.NewLine, outputList.ToArray)
            End If

            ' Replacement runs on the joined text, so a search string may span line breaks. A
            ' replacement that inserts NewLine produces extra lines once the text is split again.
            If search_replace_CheckBox.Checked Then
                '----搜尋取代----
                If search_TextBox1.TextLength > 0 Then
                    ' The three pairs apply in order, so later pairs see earlier results. For
                    ' example, a→b then b→c turns "a" into "c".
                    outputString = outputString.Replace(search_TextBox1.Text, replace_TextBox1.Text)
                End If

                If search_TextBox2.TextLength > 0 Then
                    ' An empty search box is skipped because String.Replace rejects an empty
                    ' search string.
                    outputString = outputString.Replace(search_TextBox2.Text, replace_TextBox2.Text)
                End If

                If search_TextBox3.TextLength > 0 Then
                    outputString = outputString.Replace(search_TextBox3.Text, replace_TextBox3.Text)
                End If

                '把換掉字串的輸出字串再放回集合
                outputList = outputString.Split(New String() {Environment.NewLine}, System.StringSplitOptions.None).ToList()
            End If

            '----去除頭空白----
            If remove_LTRIM_CheckBox.Checked Then

                '----清空暫放集合----
                tempList.Clear()

                '----逐列尋找行頭的空白，去掉的行存放在暫存集合tempList----
                For Each t As String In outputList
                    ' TrimStart with no arguments removes all leading whitespace, including tabs.
                    tempList.Add(t.TrimStart())
                Next

                '----結合完後，把tempList集合照樣傳回outputList集合----
                outputList = tempList.ToList()

                '----重新把輸出內容字串集合改為字串----
                outputString = String.Join(Environment.NewLine, outputList.ToArray)
            End If

            '----去除尾空白----
            If remove_RTRIM_CheckBox.Checked Then

                '----清空暫放集合----
                tempList.Clear()

                '----逐列尋找行尾的空白，去掉的行存放在暫存集合tempList----
                For Each t As String In outputList
                    tempList.Add(t.TrimEnd())
                Next

                '----結合完後，把tempList集合照樣傳回outputList集合----
                outputList = tempList.ToList()

                '----重新把輸出內容字串集合改為字串----
                outputString = String.Join(Environment.NewLine, outputList.ToArray)
            End If

            '----去除重複----
            If remove_repeat_CheckBox.Checked Then
                '----去除重複----
                outputList = outputList.Distinct().ToList()

                '----重新把輸出內容字串集合改為字串----
                outputString = String.Join(Environment.NewLine, outputList.ToArray)
            End If

            '----排序(小到大)----
            If asc_sort_CheckBox.Checked Then

                '----MSDN寫法----
                outputList = outputList.OrderBy(Function(x) x).ToList()

                '----重新把輸出內容字串集合改為字串----
                outputString = String.Join(Environment.NewLine, outputList.ToArray)
            End If

            '----排序(大到小)----
            If desc_sort_CheckBox.Checked Then

                '----MSDN寫法----
                outputList = outputList.OrderByDescending(Function(x) x).ToList()

                '----重新把輸出內容字串集合改為字串----
                outputString = String.Join(Environment.NewLine, outputList.ToArray)
            End If

            '----去除換行----
            If remove_break_CheckBox.Checked Then
                ' Only outputString loses its breaks. outputList still holds the separate lines,
                ' so the IN / NOT IN steps below work per line regardless of this option.
                outputString = outputString.Replace(vbCr, "").Replace(vbLf, "")
            End If

            If NOT_IN_CheckBox.Checked Then
                tempString = String.Empty
                ' NOT IN skips blank lines, trims each value and doubles single quotes. Lines "a"
                ' and "b'c" give NOT IN ('a', 'b''c').
                For Each s As String In outputList
                    If Not String.IsNullOrEmpty(s.Trim) Then
                        tempString += "'" + s.Trim.Replace("'", "''") + "', "
                    End If
                Next
                ' Substring cuts the trailing ", " left by the last item.
                tempString = "NOT IN (" + tempString.Substring(0, tempString.Length - 2) + ")"
                outputString = tempString
            End If

            ' Unlike NOT IN, IN keeps blank lines, and each one becomes ''. If both boxes are
            ' checked, this block overwrites the NOT IN result.
            If IN_CheckBox.Checked Then
                tempString = String.Empty
                For Each s As String In outputList
                    tempString += "'" + s.Trim.Replace("'", "''") + "', "
                Next
                tempString = "IN (" + tempString.Substring(0, tempString.Length - 2) + ")"
                outputString = tempString
            End If

            Output_text_box.Text = outputString

            ' Counts the lines actually shown. After break removal or IN/NOT IN this is usually 1.
            result_number_Label.Text = "共 " + Output_text_box.Lines.Count.ToString + " 行"
        Else
            MessageBox.Show("輸入區，不能為空白值。", "StringFormat")
        End If

    End Sub

    '輸入清除
    Private Sub Input_clean_btn_Click(sender As Object, e As EventArgs) Handles Input_clean_btn.Click
        Input_text_box.Clear()
    End Sub

    '輸入複製
    Private Sub Input_copy_btn_Click(sender As Object, e As EventArgs) Handles Input_copy_btn.Click
        ' Clipboard.SetText rejects an empty string, so an empty box is not copied.
        If Not Input_text_box.TextLength <= 0 Then
            Clipboard.SetText(Input_text_box.Text)
        End If
    End Sub

    '輸入貼上
    Private Sub Input_paste_btn_Click(sender As Object, e As EventArgs) Handles Input_paste_btn.Click
        ' Replaces the whole input. A clipboard without text yields an empty string.
        Input_text_box.Text = Clipboard.GetText
    End Sub

    '輸出清除
    Private Sub Output_clean_btn_Click(sender As Object, e As EventArgs) Handles Output_clean_btn.Click
        Output_text_box.Clear()
        ' The line-count label is cleared with the output so it does not describe old text.
        result_number_Label.Text = String.Empty
    End Sub

    '輸出複製
    Private Sub Output_copy_btn_Click(sender As Object, e As EventArgs) Handles Output_copy_btn.Click
        If Not Output_text_box.TextLength <= 0 Then
            Clipboard.SetText(Output_text_box.Text)
        End If
    End Sub

    '行頭清除
    Private Sub head_clean_btn_Click(sender As Object, e As EventArgs) Handles head_clean_btn.Click
        head_TextBox.Clear()
    End Sub

    '行尾清除
    Private Sub end_clean_btn_Click(sender As Object, e As EventArgs) Handles end_clean_btn.Click
        end_TextBox.Clear()
    End Sub

    '搜尋清除
    Private Sub search_clean_btn_Click(sender As Object, e As EventArgs) Handles search_clean_btn.Click
        search_TextBox1.Clear()
        search_TextBox2.Clear()
        search_TextBox3.Clear()
    End Sub

    '取代清除
    Private Sub replace_clean_btn_Click(sender As Object, e As EventArgs) Handles replace_clean_btn.Click
        replace_TextBox1.Clear()
        replace_TextBox2.Clear()
        replace_TextBox3.Clear()
    End Sub

    'SQL 執行
    Private Sub format2_btn_Click(sender As Object, e As EventArgs) Handles format2_btn.Click

        ' The three radio buttons are checked separately. Each one that is on writes
        ' Output2_text_box, and a later one overwrites an earlier one.
        If RadioButton1.Checked Then

            '----目標 INSERT INTO username ( Id,  Name,  Country ) VALUES( 1, '美洲獅', 'USA' );----
            '----把輸出內容字串集合改為字串----
            outputString2 = "INSERT INTO " & table_TextBox.Text & " ("
            Dim theName() As String = column_name_text_box.Lines
            For Each strLine In theName
                ' Only lines containing a tab are used. Tabs become ", ", so "Id\tName" adds "Id,
                ' Name" to the column list.
                If Not strLine.IndexOf(vbTab) < 0 Then
                    outputString2 += strLine.Replace(vbTab, ", ")
                End If

            Next

            ' The table name and column list must come before VALUES, so this separator is added
            ' after all name lines.
            outputString2 += ")" & vbCrLf & "VALUES" & vbCrLf

            Dim theValue() As String = column_value_text_box.Lines
            For Each strLine In theValue
                If Not strLine.IndexOf(vbTab) < 0 Then
                    outputString2 += "('"
                    ' Quotes are doubled before tabs are replaced, and every value is quoted as
                    ' text. "1\tO'Neil" becomes ('1', 'O''Neil'),.
                    outputString2 += strLine.Replace("'", "''").Replace(vbTab, "', '")
                    outputString2 += "')," & vbCrLf
                End If

            Next
            '最後一個需要強制移除
            outputString2 = outputString2.Remove(outputString2.Count - 3, 3) + ";"
            ' Before this, Remove on the last three characters drops the final "," and its CRLF,
            ' then ";" closes the statement.
            Output2_text_box.Text = outputString2

        End If

        If RadioButton2.Checked Then
            Dim Output As String

            Output = "UPDATE " & table_TextBox.Text.Trim & vbCrLf
            ' Only the first line of the name and value boxes is used for SET.
            Output += getSetString(column_name_text_box.Lines, column_value_text_box.Lines)

            If where_CheckBox.Checked Then
                ' The WHERE clause goes on its own line. Without the check box the UPDATE has no
                ' WHERE clause.
                Output += vbCrLf & getWhereString(where_name_text_box.Lines, where_value_text_box.Lines)
            End If

            Output2_text_box.Text = Output & ";"
        End If

        If RadioButton3.Checked Then
            Dim Output As String

            Output = "DELETE FROM " & table_TextBox.Text.Trim & vbCrLf
            If where_CheckBox.Checked Then
                ' Without the check box the DELETE statement has no WHERE clause.
                Output += getWhereString(where_name_text_box.Lines, where_value_text_box.Lines)
            End If

            Output2_text_box.Text = Output & ";"
        End If

    End Sub

    ''' <summary>
    ''' Builds "SET a = 'x' , b = 'y'" by pairing tab-separated names and values from the first line
    ''' of each array, by position.
    ''' </summary>
    Private Function getSetString(ByVal orgName() As String, ByVal orgValue() As String) As String
        Dim OutputString As String = "SET "
        ' If a box is empty or has fewer values than names, the exception is caught. The text
        ' built so far is returned, down to just "SET ".
        Try


            Dim tempName() As String = orgName(0).Split(vbTab)
            Dim tempValue() As String = orgValue(0).Split(vbTab)
            ' Loops over the names, so extra values beyond the name count are ignored.
            For iCount As Integer = 0 To tempName.Count - 1
                OutputString += tempName(iCount) & " = '" & tempValue(iCount).Replace("'", "''") & "' , "
            Next

            ' Drops the trailing " , ". Names "A\tB" with values "1\t2" give "SET A = '1' , B =
            ' '2'".
            OutputString = OutputString.Remove(OutputString.Count - 3, 3)
        Catch ex As Exception
            'Do thing
        End Try
        Return OutputString
    End Function

    ''' <summary>
    ''' Works the same way as getSetString, but joins the pairs with AND and starts with "WHERE ".
    ''' </summary>
    Private Function getWhereString(ByVal orgName() As String, ByVal orgValue() As String) As String
        Dim OutputString As String = "WHERE "
        Try

            Dim tempName() As String = orgName(0).Split(vbTab)
            Dim tempValue() As String = orgValue(0).Split(vbTab)
            For iCount As Integer = 0 To tempName.Count - 1
                OutputString += tempName(iCount) & " = '" & tempValue(iCount).Replace("'", "''") & "' AND "
            Next

            ' Removes the trailing " AND " (five characters), leaving for example "WHERE Id = '1'
            ' AND Name = 'x'".
            OutputString = OutputString.Remove(OutputString.Count - 5, 5)
        Catch ex As Exception
            'Do thing
        End Try
        Return OutputString
    End Function

    'Table清除
    Private Sub table_clean_btn_Click(sender As Object, e As EventArgs) Handles table_clean_btn.Click
        table_TextBox.Clear()
    End Sub

    'column名稱清除
    Private Sub column_name_clean_btn_Click(sender As Object, e As EventArgs) Handles column_name_clean_btn.Click
        column_name_text_box.Clear()
    End Sub


    'column值清除
    Private Sub column_value_clean_btn_Click(sender As Object, e As EventArgs) Handles column_value_clean_btn.Click
        column_value_text_box.Clear()
    End Sub

    Private Sub where_name_clean_btn_Click(sender As Object, e As EventArgs) Handles where_name_clean_btn.Click
        where_name_text_box.Clear()
    End Sub

    Private Sub where_value_clean_btn_Click(sender As Object, e As EventArgs) Handles where_value_clean_btn.Click
        where_value_text_box.Clear()
    End Sub

    '輸出清除
    Private Sub Output2_clean_btn_Click(sender As Object, e As EventArgs) Handles Output2_clean_btn.Click
        ' Only the SQL output is cleared. Its input boxes keep their contents.
        Output2_text_box.Clear()
    End Sub

    'column名稱貼上
    Private Sub column_name_paste_btn_Click(sender As Object, e As EventArgs) Handles column_name_paste_btn.Click
        ' Pasting replaces the whole box. Tab-separated text copied from a spreadsheet row fits
        ' the expected format directly.
        column_name_text_box.Text = Clipboard.GetText()
    End Sub

    'column值貼上
    Private Sub column_value_paste_btn_Click(sender As Object, e As EventArgs) Handles column_value_paste_btn.Click
        column_value_text_box.Text = Clipboard.GetText()
    End Sub

    Private Sub where_name_paste_btn_Click(sender As Object, e As EventArgs) Handles where_name_paste_btn.Click
        where_name_text_box.Text = Clipboard.GetText()
    End Sub

    Private Sub where_value_paste_btn_Click(sender As Object, e As EventArgs) Handles where_value_paste_btn.Click
        where_value_text_box.Text = Clipboard.GetText()
    End Sub

    '輸出複製
    Private Sub output2_copy_btn_Click(sender As Object, e As EventArgs) Handles output2_copy_btn.Click
        ' An empty box is not copied, because SetText rejects an empty string.
        If Output2_text_box.TextLength > 0 Then
            Clipboard.SetText(Output2_text_box.Text)
        End If
    End Sub


End Class
