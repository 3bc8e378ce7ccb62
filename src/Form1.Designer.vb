<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Input_text_box = New System.Windows.Forms.TextBox()
        Me.format_btn = New System.Windows.Forms.Button()
        Me.remove_break_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Input_clean_btn = New System.Windows.Forms.Button()
        Me.remove_LTRIM_CheckBox = New System.Windows.Forms.CheckBox()
        Me.search_replace_CheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NOT_IN_CheckBox = New System.Windows.Forms.CheckBox()
        Me.desc_sort_CheckBox = New System.Windows.Forms.CheckBox()
        Me.asc_sort_CheckBox = New System.Windows.Forms.CheckBox()
        Me.remove_repeat_CheckBox = New System.Windows.Forms.CheckBox()
        Me.IN_CheckBox = New System.Windows.Forms.CheckBox()
        Me.remove_RTRIM_CheckBox = New System.Windows.Forms.CheckBox()
        Me.remove_blank_line_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.end_clean_btn = New System.Windows.Forms.Button()
        Me.end_TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.head_clean_btn = New System.Windows.Forms.Button()
        Me.head_TextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.add_string_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.replace_TextBox3 = New System.Windows.Forms.TextBox()
        Me.replace_TextBox2 = New System.Windows.Forms.TextBox()
        Me.search_TextBox3 = New System.Windows.Forms.TextBox()
        Me.search_TextBox2 = New System.Windows.Forms.TextBox()
        Me.replace_clean_btn = New System.Windows.Forms.Button()
        Me.replace_TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.search_clean_btn = New System.Windows.Forms.Button()
        Me.search_TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.result_number_Label = New System.Windows.Forms.Label()
        Me.Output_copy_btn = New System.Windows.Forms.Button()
        Me.Output_clean_btn = New System.Windows.Forms.Button()
        Me.Input_paste_btn = New System.Windows.Forms.Button()
        Me.Input_copy_btn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Output_text_box = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.where_CheckBox = New System.Windows.Forms.CheckBox()
        Me.where_name_text_box = New System.Windows.Forms.TextBox()
        Me.where_value_paste_btn = New System.Windows.Forms.Button()
        Me.where_name_clean_btn = New System.Windows.Forms.Button()
        Me.where_name_paste_btn = New System.Windows.Forms.Button()
        Me.where_value_clean_btn = New System.Windows.Forms.Button()
        Me.where_value_text_box = New System.Windows.Forms.TextBox()
        Me.output2_copy_btn = New System.Windows.Forms.Button()
        Me.Output2_clean_btn = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Output2_text_box = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.column_name_text_box = New System.Windows.Forms.TextBox()
        Me.column_value_paste_btn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.column_name_clean_btn = New System.Windows.Forms.Button()
        Me.column_name_paste_btn = New System.Windows.Forms.Button()
        Me.column_value_clean_btn = New System.Windows.Forms.Button()
        Me.column_value_text_box = New System.Windows.Forms.TextBox()
        Me.table_clean_btn = New System.Windows.Forms.Button()
        Me.format2_btn = New System.Windows.Forms.Button()
        Me.table_TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Input_text_box
        '
        Me.Input_text_box.Location = New System.Drawing.Point(19, 38)
        Me.Input_text_box.Margin = New System.Windows.Forms.Padding(2)
        Me.Input_text_box.Multiline = True
        Me.Input_text_box.Name = "Input_text_box"
        Me.Input_text_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Input_text_box.Size = New System.Drawing.Size(331, 113)
        Me.Input_text_box.TabIndex = 5
        Me.Input_text_box.WordWrap = False
        '
        'format_btn
        '
        Me.format_btn.BackColor = System.Drawing.SystemColors.Desktop
        Me.format_btn.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.format_btn.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.format_btn.Location = New System.Drawing.Point(14, 159)
        Me.format_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.format_btn.Name = "format_btn"
        Me.format_btn.Size = New System.Drawing.Size(412, 26)
        Me.format_btn.TabIndex = 8
        Me.format_btn.Text = "Format"
        Me.format_btn.UseVisualStyleBackColor = False
        '
        'remove_break_CheckBox
        '
        Me.remove_break_CheckBox.AutoSize = True
        Me.remove_break_CheckBox.Location = New System.Drawing.Point(278, 19)
        Me.remove_break_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.remove_break_CheckBox.Name = "remove_break_CheckBox"
        Me.remove_break_CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.remove_break_CheckBox.TabIndex = 11
        Me.remove_break_CheckBox.Text = "去除換行"
        Me.remove_break_CheckBox.UseVisualStyleBackColor = True
        '
        'Input_clean_btn
        '
        Me.Input_clean_btn.Location = New System.Drawing.Point(370, 55)
        Me.Input_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Input_clean_btn.Name = "Input_clean_btn"
        Me.Input_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.Input_clean_btn.TabIndex = 12
        Me.Input_clean_btn.Text = "清除"
        Me.Input_clean_btn.UseVisualStyleBackColor = True
        '
        'remove_LTRIM_CheckBox
        '
        Me.remove_LTRIM_CheckBox.AutoSize = True
        Me.remove_LTRIM_CheckBox.Location = New System.Drawing.Point(14, 19)
        Me.remove_LTRIM_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.remove_LTRIM_CheckBox.Name = "remove_LTRIM_CheckBox"
        Me.remove_LTRIM_CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.remove_LTRIM_CheckBox.TabIndex = 14
        Me.remove_LTRIM_CheckBox.Text = "去除頭空白"
        Me.remove_LTRIM_CheckBox.UseVisualStyleBackColor = True
        '
        'search_replace_CheckBox
        '
        Me.search_replace_CheckBox.AutoSize = True
        Me.search_replace_CheckBox.Location = New System.Drawing.Point(4, 5)
        Me.search_replace_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.search_replace_CheckBox.Name = "search_replace_CheckBox"
        Me.search_replace_CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.search_replace_CheckBox.TabIndex = 15
        Me.search_replace_CheckBox.Text = "搜尋取代"
        Me.search_replace_CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NOT_IN_CheckBox)
        Me.GroupBox1.Controls.Add(Me.desc_sort_CheckBox)
        Me.GroupBox1.Controls.Add(Me.asc_sort_CheckBox)
        Me.GroupBox1.Controls.Add(Me.remove_repeat_CheckBox)
        Me.GroupBox1.Controls.Add(Me.IN_CheckBox)
        Me.GroupBox1.Controls.Add(Me.remove_RTRIM_CheckBox)
        Me.GroupBox1.Controls.Add(Me.remove_blank_line_CheckBox)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.remove_break_CheckBox)
        Me.GroupBox1.Controls.Add(Me.remove_LTRIM_CheckBox)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(464, 227)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "條件區"
        '
        'NOT_IN_CheckBox
        '
        Me.NOT_IN_CheckBox.AutoSize = True
        Me.NOT_IN_CheckBox.Location = New System.Drawing.Point(190, 39)
        Me.NOT_IN_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NOT_IN_CheckBox.Name = "NOT_IN_CheckBox"
        Me.NOT_IN_CheckBox.Size = New System.Drawing.Size(62, 16)
        Me.NOT_IN_CheckBox.TabIndex = 24
        Me.NOT_IN_CheckBox.Text = "NOT IN"
        Me.NOT_IN_CheckBox.UseVisualStyleBackColor = True
        '
        'desc_sort_CheckBox
        '
        Me.desc_sort_CheckBox.AutoSize = True
        Me.desc_sort_CheckBox.Location = New System.Drawing.Point(102, 38)
        Me.desc_sort_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.desc_sort_CheckBox.Name = "desc_sort_CheckBox"
        Me.desc_sort_CheckBox.Size = New System.Drawing.Size(60, 16)
        Me.desc_sort_CheckBox.TabIndex = 23
        Me.desc_sort_CheckBox.Text = "大到小"
        Me.desc_sort_CheckBox.UseVisualStyleBackColor = True
        '
        'asc_sort_CheckBox
        '
        Me.asc_sort_CheckBox.AutoSize = True
        Me.asc_sort_CheckBox.Location = New System.Drawing.Point(14, 38)
        Me.asc_sort_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.asc_sort_CheckBox.Name = "asc_sort_CheckBox"
        Me.asc_sort_CheckBox.Size = New System.Drawing.Size(60, 16)
        Me.asc_sort_CheckBox.TabIndex = 22
        Me.asc_sort_CheckBox.Text = "小到大"
        Me.asc_sort_CheckBox.UseVisualStyleBackColor = True
        '
        'remove_repeat_CheckBox
        '
        Me.remove_repeat_CheckBox.AutoSize = True
        Me.remove_repeat_CheckBox.Location = New System.Drawing.Point(351, 19)
        Me.remove_repeat_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.remove_repeat_CheckBox.Name = "remove_repeat_CheckBox"
        Me.remove_repeat_CheckBox.Size = New System.Drawing.Size(72, 16)
        Me.remove_repeat_CheckBox.TabIndex = 21
        Me.remove_repeat_CheckBox.Text = "去除重複"
        Me.remove_repeat_CheckBox.UseVisualStyleBackColor = True
        '
        'IN_CheckBox
        '
        Me.IN_CheckBox.AutoSize = True
        Me.IN_CheckBox.Location = New System.Drawing.Point(278, 39)
        Me.IN_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.IN_CheckBox.Name = "IN_CheckBox"
        Me.IN_CheckBox.Size = New System.Drawing.Size(36, 16)
        Me.IN_CheckBox.TabIndex = 20
        Me.IN_CheckBox.Text = "IN"
        Me.IN_CheckBox.UseVisualStyleBackColor = True
        '
        'remove_RTRIM_CheckBox
        '
        Me.remove_RTRIM_CheckBox.AutoSize = True
        Me.remove_RTRIM_CheckBox.Location = New System.Drawing.Point(102, 19)
        Me.remove_RTRIM_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.remove_RTRIM_CheckBox.Name = "remove_RTRIM_CheckBox"
        Me.remove_RTRIM_CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.remove_RTRIM_CheckBox.TabIndex = 19
        Me.remove_RTRIM_CheckBox.Text = "去除尾空白"
        Me.remove_RTRIM_CheckBox.UseVisualStyleBackColor = True
        '
        'remove_blank_line_CheckBox
        '
        Me.remove_blank_line_CheckBox.AutoSize = True
        Me.remove_blank_line_CheckBox.Location = New System.Drawing.Point(190, 19)
        Me.remove_blank_line_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.remove_blank_line_CheckBox.Name = "remove_blank_line_CheckBox"
        Me.remove_blank_line_CheckBox.Size = New System.Drawing.Size(84, 16)
        Me.remove_blank_line_CheckBox.TabIndex = 18
        Me.remove_blank_line_CheckBox.Text = "去除空白行"
        Me.remove_blank_line_CheckBox.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.Controls.Add(Me.end_clean_btn)
        Me.Panel2.Controls.Add(Me.end_TextBox)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.head_clean_btn)
        Me.Panel2.Controls.Add(Me.head_TextBox)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.add_string_CheckBox)
        Me.Panel2.Location = New System.Drawing.Point(14, 58)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(432, 75)
        Me.Panel2.TabIndex = 17
        '
        'end_clean_btn
        '
        Me.end_clean_btn.Location = New System.Drawing.Point(360, 49)
        Me.end_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.end_clean_btn.Name = "end_clean_btn"
        Me.end_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.end_clean_btn.TabIndex = 21
        Me.end_clean_btn.Text = "清除"
        Me.end_clean_btn.UseVisualStyleBackColor = True
        '
        'end_TextBox
        '
        Me.end_TextBox.Location = New System.Drawing.Point(40, 48)
        Me.end_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.end_TextBox.Name = "end_TextBox"
        Me.end_TextBox.Size = New System.Drawing.Size(300, 22)
        Me.end_TextBox.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 51)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "行尾"
        '
        'head_clean_btn
        '
        Me.head_clean_btn.Location = New System.Drawing.Point(360, 22)
        Me.head_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.head_clean_btn.Name = "head_clean_btn"
        Me.head_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.head_clean_btn.TabIndex = 18
        Me.head_clean_btn.Text = "清除"
        Me.head_clean_btn.UseVisualStyleBackColor = True
        '
        'head_TextBox
        '
        Me.head_TextBox.Location = New System.Drawing.Point(40, 22)
        Me.head_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.head_TextBox.Name = "head_TextBox"
        Me.head_TextBox.Size = New System.Drawing.Size(300, 22)
        Me.head_TextBox.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 27)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "行頭"
        '
        'add_string_CheckBox
        '
        Me.add_string_CheckBox.AutoSize = True
        Me.add_string_CheckBox.Location = New System.Drawing.Point(5, 5)
        Me.add_string_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.add_string_CheckBox.Name = "add_string_CheckBox"
        Me.add_string_CheckBox.Size = New System.Drawing.Size(48, 16)
        Me.add_string_CheckBox.TabIndex = 15
        Me.add_string_CheckBox.Text = "加字"
        Me.add_string_CheckBox.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.replace_TextBox3)
        Me.Panel1.Controls.Add(Me.replace_TextBox2)
        Me.Panel1.Controls.Add(Me.search_TextBox3)
        Me.Panel1.Controls.Add(Me.search_TextBox2)
        Me.Panel1.Controls.Add(Me.replace_clean_btn)
        Me.Panel1.Controls.Add(Me.replace_TextBox1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.search_clean_btn)
        Me.Panel1.Controls.Add(Me.search_TextBox1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.search_replace_CheckBox)
        Me.Panel1.Location = New System.Drawing.Point(14, 141)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(432, 75)
        Me.Panel1.TabIndex = 16
        '
        'replace_TextBox3
        '
        Me.replace_TextBox3.Location = New System.Drawing.Point(247, 48)
        Me.replace_TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.replace_TextBox3.Name = "replace_TextBox3"
        Me.replace_TextBox3.Size = New System.Drawing.Size(92, 22)
        Me.replace_TextBox3.TabIndex = 25
        '
        'replace_TextBox2
        '
        Me.replace_TextBox2.Location = New System.Drawing.Point(144, 48)
        Me.replace_TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.replace_TextBox2.Name = "replace_TextBox2"
        Me.replace_TextBox2.Size = New System.Drawing.Size(92, 22)
        Me.replace_TextBox2.TabIndex = 24
        '
        'search_TextBox3
        '
        Me.search_TextBox3.Location = New System.Drawing.Point(247, 22)
        Me.search_TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.search_TextBox3.Name = "search_TextBox3"
        Me.search_TextBox3.Size = New System.Drawing.Size(92, 22)
        Me.search_TextBox3.TabIndex = 23
        '
        'search_TextBox2
        '
        Me.search_TextBox2.Location = New System.Drawing.Point(144, 22)
        Me.search_TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.search_TextBox2.Name = "search_TextBox2"
        Me.search_TextBox2.Size = New System.Drawing.Size(92, 22)
        Me.search_TextBox2.TabIndex = 22
        '
        'replace_clean_btn
        '
        Me.replace_clean_btn.Location = New System.Drawing.Point(359, 49)
        Me.replace_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.replace_clean_btn.Name = "replace_clean_btn"
        Me.replace_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.replace_clean_btn.TabIndex = 21
        Me.replace_clean_btn.Text = "清除"
        Me.replace_clean_btn.UseVisualStyleBackColor = True
        '
        'replace_TextBox1
        '
        Me.replace_TextBox1.Location = New System.Drawing.Point(39, 48)
        Me.replace_TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.replace_TextBox1.Name = "replace_TextBox1"
        Me.replace_TextBox1.Size = New System.Drawing.Size(92, 22)
        Me.replace_TextBox1.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 51)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "取代"
        '
        'search_clean_btn
        '
        Me.search_clean_btn.Location = New System.Drawing.Point(359, 24)
        Me.search_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.search_clean_btn.Name = "search_clean_btn"
        Me.search_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.search_clean_btn.TabIndex = 18
        Me.search_clean_btn.Text = "清除"
        Me.search_clean_btn.UseVisualStyleBackColor = True
        '
        'search_TextBox1
        '
        Me.search_TextBox1.Location = New System.Drawing.Point(39, 22)
        Me.search_TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.search_TextBox1.Name = "search_TextBox1"
        Me.search_TextBox1.Size = New System.Drawing.Size(92, 22)
        Me.search_TextBox1.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 27)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "搜尋"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.result_number_Label)
        Me.GroupBox2.Controls.Add(Me.Output_copy_btn)
        Me.GroupBox2.Controls.Add(Me.Output_clean_btn)
        Me.GroupBox2.Controls.Add(Me.Input_paste_btn)
        Me.GroupBox2.Controls.Add(Me.Input_copy_btn)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Output_text_box)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Input_text_box)
        Me.GroupBox2.Controls.Add(Me.Input_clean_btn)
        Me.GroupBox2.Controls.Add(Me.format_btn)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 238)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(464, 332)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "作業區"
        '
        'result_number_Label
        '
        Me.result_number_Label.AutoSize = True
        Me.result_number_Label.Font = New System.Drawing.Font("新細明體", 11.0!, System.Drawing.FontStyle.Bold)
        Me.result_number_Label.Location = New System.Drawing.Point(370, 282)
        Me.result_number_Label.Name = "result_number_Label"
        Me.result_number_Label.Size = New System.Drawing.Size(0, 15)
        Me.result_number_Label.TabIndex = 22
        '
        'Output_copy_btn
        '
        Me.Output_copy_btn.Location = New System.Drawing.Point(370, 248)
        Me.Output_copy_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Output_copy_btn.Name = "Output_copy_btn"
        Me.Output_copy_btn.Size = New System.Drawing.Size(55, 20)
        Me.Output_copy_btn.TabIndex = 20
        Me.Output_copy_btn.Text = "複製"
        Me.Output_copy_btn.UseVisualStyleBackColor = True
        '
        'Output_clean_btn
        '
        Me.Output_clean_btn.Location = New System.Drawing.Point(370, 222)
        Me.Output_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Output_clean_btn.Name = "Output_clean_btn"
        Me.Output_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.Output_clean_btn.TabIndex = 19
        Me.Output_clean_btn.Text = "清除"
        Me.Output_clean_btn.UseVisualStyleBackColor = True
        '
        'Input_paste_btn
        '
        Me.Input_paste_btn.Location = New System.Drawing.Point(370, 110)
        Me.Input_paste_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Input_paste_btn.Name = "Input_paste_btn"
        Me.Input_paste_btn.Size = New System.Drawing.Size(55, 20)
        Me.Input_paste_btn.TabIndex = 18
        Me.Input_paste_btn.Text = "貼上"
        Me.Input_paste_btn.UseVisualStyleBackColor = True
        '
        'Input_copy_btn
        '
        Me.Input_copy_btn.Location = New System.Drawing.Point(370, 83)
        Me.Input_copy_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Input_copy_btn.Name = "Input_copy_btn"
        Me.Input_copy_btn.Size = New System.Drawing.Size(55, 20)
        Me.Input_copy_btn.TabIndex = 17
        Me.Input_copy_btn.Text = "複製"
        Me.Input_copy_btn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 190)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "輸出"
        '
        'Output_text_box
        '
        Me.Output_text_box.Location = New System.Drawing.Point(19, 207)
        Me.Output_text_box.Margin = New System.Windows.Forms.Padding(2)
        Me.Output_text_box.Multiline = True
        Me.Output_text_box.Name = "Output_text_box"
        Me.Output_text_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Output_text_box.Size = New System.Drawing.Size(331, 113)
        Me.Output_text_box.TabIndex = 14
        Me.Output_text_box.WordWrap = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "輸入"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(491, 608)
        Me.TabControl1.TabIndex = 18
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(483, 582)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "String"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(483, 582)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SQL"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Controls.Add(Me.output2_copy_btn)
        Me.GroupBox3.Controls.Add(Me.Output2_clean_btn)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Output2_text_box)
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.table_clean_btn)
        Me.GroupBox3.Controls.Add(Me.format2_btn)
        Me.GroupBox3.Controls.Add(Me.table_TextBox)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(464, 565)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SQL"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel4.Controls.Add(Me.where_CheckBox)
        Me.Panel4.Controls.Add(Me.where_name_text_box)
        Me.Panel4.Controls.Add(Me.where_value_paste_btn)
        Me.Panel4.Controls.Add(Me.where_name_clean_btn)
        Me.Panel4.Controls.Add(Me.where_name_paste_btn)
        Me.Panel4.Controls.Add(Me.where_value_clean_btn)
        Me.Panel4.Controls.Add(Me.where_value_text_box)
        Me.Panel4.Location = New System.Drawing.Point(16, 233)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(432, 135)
        Me.Panel4.TabIndex = 33
        '
        'where_CheckBox
        '
        Me.where_CheckBox.AutoSize = True
        Me.where_CheckBox.Location = New System.Drawing.Point(15, 6)
        Me.where_CheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.where_CheckBox.Name = "where_CheckBox"
        Me.where_CheckBox.Size = New System.Drawing.Size(65, 16)
        Me.where_CheckBox.TabIndex = 22
        Me.where_CheckBox.Text = "WHERE"
        Me.where_CheckBox.UseVisualStyleBackColor = True
        '
        'where_name_text_box
        '
        Me.where_name_text_box.Location = New System.Drawing.Point(15, 26)
        Me.where_name_text_box.Margin = New System.Windows.Forms.Padding(2)
        Me.where_name_text_box.Multiline = True
        Me.where_name_text_box.Name = "where_name_text_box"
        Me.where_name_text_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.where_name_text_box.Size = New System.Drawing.Size(195, 70)
        Me.where_name_text_box.TabIndex = 23
        Me.where_name_text_box.WordWrap = False
        '
        'where_value_paste_btn
        '
        Me.where_value_paste_btn.Location = New System.Drawing.Point(297, 106)
        Me.where_value_paste_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.where_value_paste_btn.Name = "where_value_paste_btn"
        Me.where_value_paste_btn.Size = New System.Drawing.Size(55, 20)
        Me.where_value_paste_btn.TabIndex = 31
        Me.where_value_paste_btn.Text = "貼上"
        Me.where_value_paste_btn.UseVisualStyleBackColor = True
        '
        'where_name_clean_btn
        '
        Me.where_name_clean_btn.Location = New System.Drawing.Point(15, 106)
        Me.where_name_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.where_name_clean_btn.Name = "where_name_clean_btn"
        Me.where_name_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.where_name_clean_btn.TabIndex = 24
        Me.where_name_clean_btn.Text = "清除"
        Me.where_name_clean_btn.UseVisualStyleBackColor = True
        '
        'where_name_paste_btn
        '
        Me.where_name_paste_btn.Location = New System.Drawing.Point(81, 106)
        Me.where_name_paste_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.where_name_paste_btn.Name = "where_name_paste_btn"
        Me.where_name_paste_btn.Size = New System.Drawing.Size(55, 20)
        Me.where_name_paste_btn.TabIndex = 27
        Me.where_name_paste_btn.Text = "貼上"
        Me.where_name_paste_btn.UseVisualStyleBackColor = True
        '
        'where_value_clean_btn
        '
        Me.where_value_clean_btn.Location = New System.Drawing.Point(224, 106)
        Me.where_value_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.where_value_clean_btn.Name = "where_value_clean_btn"
        Me.where_value_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.where_value_clean_btn.TabIndex = 29
        Me.where_value_clean_btn.Text = "清除"
        Me.where_value_clean_btn.UseVisualStyleBackColor = True
        '
        'where_value_text_box
        '
        Me.where_value_text_box.Location = New System.Drawing.Point(224, 26)
        Me.where_value_text_box.Margin = New System.Windows.Forms.Padding(2)
        Me.where_value_text_box.Multiline = True
        Me.where_value_text_box.Name = "where_value_text_box"
        Me.where_value_text_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.where_value_text_box.Size = New System.Drawing.Size(195, 70)
        Me.where_value_text_box.TabIndex = 28
        Me.where_value_text_box.WordWrap = False
        '
        'output2_copy_btn
        '
        Me.output2_copy_btn.Location = New System.Drawing.Point(393, 481)
        Me.output2_copy_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.output2_copy_btn.Name = "output2_copy_btn"
        Me.output2_copy_btn.Size = New System.Drawing.Size(55, 20)
        Me.output2_copy_btn.TabIndex = 36
        Me.output2_copy_btn.Text = "複製"
        Me.output2_copy_btn.UseVisualStyleBackColor = True
        '
        'Output2_clean_btn
        '
        Me.Output2_clean_btn.Location = New System.Drawing.Point(393, 455)
        Me.Output2_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.Output2_clean_btn.Name = "Output2_clean_btn"
        Me.Output2_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.Output2_clean_btn.TabIndex = 35
        Me.Output2_clean_btn.Text = "清除"
        Me.Output2_clean_btn.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 423)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "輸出"
        '
        'Output2_text_box
        '
        Me.Output2_text_box.Location = New System.Drawing.Point(21, 440)
        Me.Output2_text_box.Margin = New System.Windows.Forms.Padding(2)
        Me.Output2_text_box.Multiline = True
        Me.Output2_text_box.Name = "Output2_text_box"
        Me.Output2_text_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Output2_text_box.Size = New System.Drawing.Size(360, 113)
        Me.Output2_text_box.TabIndex = 33
        Me.Output2_text_box.WordWrap = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel3.Controls.Add(Me.column_name_text_box)
        Me.Panel3.Controls.Add(Me.column_value_paste_btn)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.column_name_clean_btn)
        Me.Panel3.Controls.Add(Me.column_name_paste_btn)
        Me.Panel3.Controls.Add(Me.column_value_clean_btn)
        Me.Panel3.Controls.Add(Me.column_value_text_box)
        Me.Panel3.Location = New System.Drawing.Point(16, 75)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(432, 135)
        Me.Panel3.TabIndex = 32
        '
        'column_name_text_box
        '
        Me.column_name_text_box.Location = New System.Drawing.Point(15, 26)
        Me.column_name_text_box.Margin = New System.Windows.Forms.Padding(2)
        Me.column_name_text_box.Multiline = True
        Me.column_name_text_box.Name = "column_name_text_box"
        Me.column_name_text_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.column_name_text_box.Size = New System.Drawing.Size(195, 70)
        Me.column_name_text_box.TabIndex = 23
        Me.column_name_text_box.WordWrap = False
        '
        'column_value_paste_btn
        '
        Me.column_value_paste_btn.Location = New System.Drawing.Point(297, 106)
        Me.column_value_paste_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.column_value_paste_btn.Name = "column_value_paste_btn"
        Me.column_value_paste_btn.Size = New System.Drawing.Size(55, 20)
        Me.column_value_paste_btn.TabIndex = 31
        Me.column_value_paste_btn.Text = "貼上"
        Me.column_value_paste_btn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 12)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "COLUMN"
        '
        'column_name_clean_btn
        '
        Me.column_name_clean_btn.Location = New System.Drawing.Point(15, 106)
        Me.column_name_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.column_name_clean_btn.Name = "column_name_clean_btn"
        Me.column_name_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.column_name_clean_btn.TabIndex = 24
        Me.column_name_clean_btn.Text = "清除"
        Me.column_name_clean_btn.UseVisualStyleBackColor = True
        '
        'column_name_paste_btn
        '
        Me.column_name_paste_btn.Location = New System.Drawing.Point(81, 106)
        Me.column_name_paste_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.column_name_paste_btn.Name = "column_name_paste_btn"
        Me.column_name_paste_btn.Size = New System.Drawing.Size(55, 20)
        Me.column_name_paste_btn.TabIndex = 27
        Me.column_name_paste_btn.Text = "貼上"
        Me.column_name_paste_btn.UseVisualStyleBackColor = True
        '
        'column_value_clean_btn
        '
        Me.column_value_clean_btn.Location = New System.Drawing.Point(224, 106)
        Me.column_value_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.column_value_clean_btn.Name = "column_value_clean_btn"
        Me.column_value_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.column_value_clean_btn.TabIndex = 29
        Me.column_value_clean_btn.Text = "清除"
        Me.column_value_clean_btn.UseVisualStyleBackColor = True
        '
        'column_value_text_box
        '
        Me.column_value_text_box.Location = New System.Drawing.Point(224, 26)
        Me.column_value_text_box.Margin = New System.Windows.Forms.Padding(2)
        Me.column_value_text_box.Multiline = True
        Me.column_value_text_box.Name = "column_value_text_box"
        Me.column_value_text_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.column_value_text_box.Size = New System.Drawing.Size(195, 70)
        Me.column_value_text_box.TabIndex = 28
        Me.column_value_text_box.WordWrap = False
        '
        'table_clean_btn
        '
        Me.table_clean_btn.Location = New System.Drawing.Point(393, 40)
        Me.table_clean_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.table_clean_btn.Name = "table_clean_btn"
        Me.table_clean_btn.Size = New System.Drawing.Size(55, 20)
        Me.table_clean_btn.TabIndex = 22
        Me.table_clean_btn.Text = "清除"
        Me.table_clean_btn.UseVisualStyleBackColor = True
        '
        'format2_btn
        '
        Me.format2_btn.BackColor = System.Drawing.SystemColors.Desktop
        Me.format2_btn.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.format2_btn.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.format2_btn.Location = New System.Drawing.Point(16, 392)
        Me.format2_btn.Margin = New System.Windows.Forms.Padding(2)
        Me.format2_btn.Name = "format2_btn"
        Me.format2_btn.Size = New System.Drawing.Size(412, 26)
        Me.format2_btn.TabIndex = 20
        Me.format2_btn.Text = "Format"
        Me.format2_btn.UseVisualStyleBackColor = False
        '
        'table_TextBox
        '
        Me.table_TextBox.Location = New System.Drawing.Point(85, 40)
        Me.table_TextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.table_TextBox.Name = "table_TextBox"
        Me.table_TextBox.Size = New System.Drawing.Size(296, 22)
        Me.table_TextBox.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 45)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 12)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "TABLE"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(158, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(66, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "DELETE"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(85, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(67, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "UPDATE"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(63, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "INSERT"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(509, 627)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "StringFormat"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Input_text_box As TextBox
    Friend WithEvents format_btn As Button
    Friend WithEvents remove_break_CheckBox As CheckBox
    Friend WithEvents Input_clean_btn As Button
    Friend WithEvents remove_LTRIM_CheckBox As CheckBox
    Friend WithEvents search_replace_CheckBox As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents end_clean_btn As Button
    Friend WithEvents end_TextBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents head_clean_btn As Button
    Friend WithEvents head_TextBox As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents add_string_CheckBox As CheckBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents replace_clean_btn As Button
    Friend WithEvents replace_TextBox1 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents search_clean_btn As Button
    Friend WithEvents search_TextBox1 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Output_text_box As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Input_paste_btn As Button
    Friend WithEvents Input_copy_btn As Button
    Friend WithEvents Output_copy_btn As Button
    Friend WithEvents Output_clean_btn As Button
    Friend WithEvents replace_TextBox3 As TextBox
    Friend WithEvents replace_TextBox2 As TextBox
    Friend WithEvents search_TextBox3 As TextBox
    Friend WithEvents search_TextBox2 As TextBox
    Friend WithEvents remove_blank_line_CheckBox As CheckBox
    Friend WithEvents IN_CheckBox As CheckBox
    Friend WithEvents remove_RTRIM_CheckBox As CheckBox
    Friend WithEvents remove_repeat_CheckBox As CheckBox
    Friend WithEvents result_number_Label As Label
    Friend WithEvents desc_sort_CheckBox As CheckBox
    Friend WithEvents asc_sort_CheckBox As CheckBox
    Friend WithEvents NOT_IN_CheckBox As CheckBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents format2_btn As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents where_name_text_box As TextBox
    Friend WithEvents where_value_paste_btn As Button
    Friend WithEvents where_name_clean_btn As Button
    Friend WithEvents where_name_paste_btn As Button
    Friend WithEvents where_value_clean_btn As Button
    Friend WithEvents where_value_text_box As TextBox
    Friend WithEvents output2_copy_btn As Button
    Friend WithEvents Output2_clean_btn As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Output2_text_box As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents column_name_text_box As TextBox
    Friend WithEvents column_value_paste_btn As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents column_name_clean_btn As Button
    Friend WithEvents column_name_paste_btn As Button
    Friend WithEvents column_value_clean_btn As Button
    Friend WithEvents column_value_text_box As TextBox
    Friend WithEvents table_clean_btn As Button
    Friend WithEvents table_TextBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents where_CheckBox As CheckBox
End Class
