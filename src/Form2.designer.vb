<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim Coptic__WordLabel As System.Windows.Forms.Label
        Dim PronouncedLabel As System.Windows.Forms.Label
        Dim English_AlphabetLabel As System.Windows.Forms.Label
        Dim English_Alphabet_2Label As System.Windows.Forms.Label
        Dim Word_KindLabel As System.Windows.Forms.Label
        Dim Word_GenderLabel As System.Windows.Forms.Label
        Dim Word_RootLabel As System.Windows.Forms.Label
        Dim MeaningLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Coptic_dictionary_one_row_1_QueryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coptic_dictionary_one_row_1_QueryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Coptic_dictionary_one_rowDataSet1 = New Machine_Assisted_Translation_Ar.__Cpt.coptic_dictionary_one_rowDataSet1()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.Coptic__WordTextBox = New System.Windows.Forms.TextBox()
        Me.PronouncedTextBox = New System.Windows.Forms.TextBox()
        Me.English_AlphabetTextBox = New System.Windows.Forms.TextBox()
        Me.English_Alphabet_2TextBox = New System.Windows.Forms.TextBox()
        Me.Word_KindTextBox = New System.Windows.Forms.TextBox()
        Me.Word_GenderTextBox = New System.Windows.Forms.TextBox()
        Me.Word_RootTextBox = New System.Windows.Forms.TextBox()
        Me.MeaningTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter = New Machine_Assisted_Translation_Ar.__Cpt.coptic_dictionary_one_rowDataSet1TableAdapters.coptic_dictionary_one_row_1_QueryTableAdapter()
        Me.TableAdapterManager = New Machine_Assisted_Translation_Ar.__Cpt.coptic_dictionary_one_rowDataSet1TableAdapters.TableAdapterManager()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        Coptic__WordLabel = New System.Windows.Forms.Label()
        PronouncedLabel = New System.Windows.Forms.Label()
        English_AlphabetLabel = New System.Windows.Forms.Label()
        English_Alphabet_2Label = New System.Windows.Forms.Label()
        Word_KindLabel = New System.Windows.Forms.Label()
        Word_GenderLabel = New System.Windows.Forms.Label()
        Word_RootLabel = New System.Windows.Forms.Label()
        MeaningLabel = New System.Windows.Forms.Label()
        CType(Me.Coptic_dictionary_one_row_1_QueryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Coptic_dictionary_one_row_1_QueryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Coptic_dictionary_one_rowDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(537, 164)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(22, 14)
        IDLabel.TabIndex = 2
        IDLabel.Text = "ID:"
        '
        'Coptic__WordLabel
        '
        Coptic__WordLabel.AutoSize = True
        Coptic__WordLabel.Location = New System.Drawing.Point(537, 195)
        Coptic__WordLabel.Name = "Coptic__WordLabel"
        Coptic__WordLabel.Size = New System.Drawing.Size(51, 14)
        Coptic__WordLabel.TabIndex = 4
        Coptic__WordLabel.Text = "الكلمة القبطية"
        '
        'PronouncedLabel
        '
        PronouncedLabel.AutoSize = True
        PronouncedLabel.Location = New System.Drawing.Point(537, 223)
        PronouncedLabel.Name = "PronouncedLabel"
        PronouncedLabel.Size = New System.Drawing.Size(26, 14)
        PronouncedLabel.TabIndex = 6
        PronouncedLabel.Text = "النطق"
        '
        'English_AlphabetLabel
        '
        English_AlphabetLabel.AutoSize = True
        English_AlphabetLabel.Location = New System.Drawing.Point(526, 251)
        English_AlphabetLabel.Name = "English_AlphabetLabel"
        English_AlphabetLabel.Size = New System.Drawing.Size(87, 14)
        English_AlphabetLabel.TabIndex = 8
        English_AlphabetLabel.Text = "الكلمة بحروف إنجليزية"
        '
        'English_Alphabet_2Label
        '
        English_Alphabet_2Label.AutoSize = True
        English_Alphabet_2Label.Location = New System.Drawing.Point(524, 279)
        English_Alphabet_2Label.Name = "English_Alphabet_2Label"
        English_Alphabet_2Label.Size = New System.Drawing.Size(87, 14)
        English_Alphabet_2Label.TabIndex = 10
        English_Alphabet_2Label.Text = "الكلمة بحروف إنجليزية"
        '
        'Word_KindLabel
        '
        Word_KindLabel.AutoSize = True
        Word_KindLabel.Location = New System.Drawing.Point(537, 307)
        Word_KindLabel.Name = "Word_KindLabel"
        Word_KindLabel.Size = New System.Drawing.Size(42, 14)
        Word_KindLabel.TabIndex = 12
        Word_KindLabel.Text = "نوع الكلمة"
        '
        'Word_GenderLabel
        '
        Word_GenderLabel.AutoSize = True
        Word_GenderLabel.Location = New System.Drawing.Point(537, 335)
        Word_GenderLabel.Name = "Word_GenderLabel"
        Word_GenderLabel.Size = New System.Drawing.Size(46, 14)
        Word_GenderLabel.TabIndex = 14
        Word_GenderLabel.Text = "جنس الكلمة"
        '
        'Word_RootLabel
        '
        Word_RootLabel.AutoSize = True
        Word_RootLabel.Location = New System.Drawing.Point(537, 363)
        Word_RootLabel.Name = "Word_RootLabel"
        Word_RootLabel.Size = New System.Drawing.Size(45, 14)
        Word_RootLabel.TabIndex = 16
        Word_RootLabel.Text = "أصل الكلمة"
        '
        'MeaningLabel
        '
        MeaningLabel.AutoSize = True
        MeaningLabel.Location = New System.Drawing.Point(537, 391)
        MeaningLabel.Name = "MeaningLabel"
        MeaningLabel.Size = New System.Drawing.Size(45, 14)
        MeaningLabel.TabIndex = 18
        MeaningLabel.Text = "معنى الكلمة"
        '
        'Coptic_dictionary_one_row_1_QueryDataGridView
        '
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.AllowUserToAddRows = False
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.AutoGenerateColumns = False
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.BackgroundColor = System.Drawing.Color.Bisque
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.DataSource = Me.Coptic_dictionary_one_row_1_QueryBindingSource
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.GridColor = System.Drawing.Color.Maroon
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.Location = New System.Drawing.Point(12, 13)
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.Name = "Coptic_dictionary_one_row_1_QueryDataGridView"
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.Size = New System.Drawing.Size(916, 125)
        Me.Coptic_dictionary_one_row_1_QueryDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Coptic_ Word"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Coptic_ Word"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Pronounced"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Pronounced"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "English_Alphabet"
        Me.DataGridViewTextBoxColumn4.HeaderText = "English_Alphabet"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "English_Alphabet_2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "English_Alphabet_2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Word_Kind"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Word_Kind"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Word_Gender"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Word_Gender"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Word_Root"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Word_Root"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Meaning"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Meaning"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'Coptic_dictionary_one_row_1_QueryBindingSource
        '
        Me.Coptic_dictionary_one_row_1_QueryBindingSource.DataMember = "coptic dictionary one row 1 Query"
        Me.Coptic_dictionary_one_row_1_QueryBindingSource.DataSource = Me.Coptic_dictionary_one_rowDataSet1
        '
        'Coptic_dictionary_one_rowDataSet1
        '
        Me.Coptic_dictionary_one_rowDataSet1.DataSetName = "coptic_dictionary_one_rowDataSet1"
        Me.Coptic_dictionary_one_rowDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(641, 164)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(269, 20)
        Me.IDTextBox.TabIndex = 3
        '
        'Coptic__WordTextBox
        '
        Me.Coptic__WordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "Coptic_ Word", True))
        Me.Coptic__WordTextBox.Location = New System.Drawing.Point(641, 192)
        Me.Coptic__WordTextBox.Name = "Coptic__WordTextBox"
        Me.Coptic__WordTextBox.Size = New System.Drawing.Size(269, 20)
        Me.Coptic__WordTextBox.TabIndex = 5
        '
        'PronouncedTextBox
        '
        Me.PronouncedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "Pronounced", True))
        Me.PronouncedTextBox.Location = New System.Drawing.Point(641, 220)
        Me.PronouncedTextBox.Name = "PronouncedTextBox"
        Me.PronouncedTextBox.Size = New System.Drawing.Size(269, 20)
        Me.PronouncedTextBox.TabIndex = 7
        '
        'English_AlphabetTextBox
        '
        Me.English_AlphabetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "English_Alphabet", True))
        Me.English_AlphabetTextBox.Location = New System.Drawing.Point(641, 248)
        Me.English_AlphabetTextBox.Name = "English_AlphabetTextBox"
        Me.English_AlphabetTextBox.Size = New System.Drawing.Size(269, 20)
        Me.English_AlphabetTextBox.TabIndex = 9
        '
        'English_Alphabet_2TextBox
        '
        Me.English_Alphabet_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "English_Alphabet_2", True))
        Me.English_Alphabet_2TextBox.Location = New System.Drawing.Point(641, 276)
        Me.English_Alphabet_2TextBox.Name = "English_Alphabet_2TextBox"
        Me.English_Alphabet_2TextBox.Size = New System.Drawing.Size(269, 20)
        Me.English_Alphabet_2TextBox.TabIndex = 11
        '
        'Word_KindTextBox
        '
        Me.Word_KindTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "Word_Kind", True))
        Me.Word_KindTextBox.Location = New System.Drawing.Point(641, 304)
        Me.Word_KindTextBox.Name = "Word_KindTextBox"
        Me.Word_KindTextBox.Size = New System.Drawing.Size(269, 20)
        Me.Word_KindTextBox.TabIndex = 13
        '
        'Word_GenderTextBox
        '
        Me.Word_GenderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "Word_Gender", True))
        Me.Word_GenderTextBox.Location = New System.Drawing.Point(641, 332)
        Me.Word_GenderTextBox.Name = "Word_GenderTextBox"
        Me.Word_GenderTextBox.Size = New System.Drawing.Size(269, 20)
        Me.Word_GenderTextBox.TabIndex = 15
        '
        'Word_RootTextBox
        '
        Me.Word_RootTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "Word_Root", True))
        Me.Word_RootTextBox.Location = New System.Drawing.Point(641, 360)
        Me.Word_RootTextBox.Name = "Word_RootTextBox"
        Me.Word_RootTextBox.Size = New System.Drawing.Size(269, 20)
        Me.Word_RootTextBox.TabIndex = 17
        '
        'MeaningTextBox
        '
        Me.MeaningTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Coptic_dictionary_one_row_1_QueryBindingSource, "Meaning", True))
        Me.MeaningTextBox.Location = New System.Drawing.Point(641, 388)
        Me.MeaningTextBox.Name = "MeaningTextBox"
        Me.MeaningTextBox.Size = New System.Drawing.Size(269, 20)
        Me.MeaningTextBox.TabIndex = 19
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(23, 188)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "بحث"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(23, 212)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 25)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "بحث جزئي"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(23, 269)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 25)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "بحث"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(23, 293)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 25)
        Me.Button4.TabIndex = 23
        Me.Button4.Text = "بحث جزئي"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(23, 352)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 25)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "بحث"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(23, 377)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 25)
        Me.Button6.TabIndex = 25
        Me.Button6.Text = "بحث جزئي"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(111, 190)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(227, 47)
        Me.RichTextBox1.TabIndex = 26
        Me.RichTextBox1.Text = ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(111, 270)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(227, 47)
        Me.RichTextBox2.TabIndex = 27
        Me.RichTextBox2.Text = ""
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(111, 351)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(227, 47)
        Me.RichTextBox3.TabIndex = 28
        Me.RichTextBox3.Text = ""
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(641, 416)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(117, 25)
        Me.Button7.TabIndex = 29
        Me.Button7.Text = "السابق"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(793, 416)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(117, 25)
        Me.Button8.TabIndex = 30
        Me.Button8.Text = "التالي"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Coptic_dictionary_one_row_1_QueryTableAdapter
        '
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = Machine_Assisted_Translation_Ar.__Cpt.coptic_dictionary_one_rowDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(12, 416)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(108, 38)
        Me.Button9.TabIndex = 31
        Me.Button9.Text = "كيفية البحث في القاموس"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(154, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 14)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "بحث بحروف يونانية وقبطية"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(184, 248)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 14)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "بحث بحروف إنجليزية"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(171, 332)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 14)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "بحث عن الكلمات العربية"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(2, 458)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 14)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "By Karim Haddad"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(932, 479)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Coptic__WordLabel)
        Me.Controls.Add(Me.Coptic__WordTextBox)
        Me.Controls.Add(PronouncedLabel)
        Me.Controls.Add(Me.PronouncedTextBox)
        Me.Controls.Add(English_AlphabetLabel)
        Me.Controls.Add(Me.English_AlphabetTextBox)
        Me.Controls.Add(English_Alphabet_2Label)
        Me.Controls.Add(Me.English_Alphabet_2TextBox)
        Me.Controls.Add(Word_KindLabel)
        Me.Controls.Add(Me.Word_KindTextBox)
        Me.Controls.Add(Word_GenderLabel)
        Me.Controls.Add(Me.Word_GenderTextBox)
        Me.Controls.Add(Word_RootLabel)
        Me.Controls.Add(Me.Word_RootTextBox)
        Me.Controls.Add(MeaningLabel)
        Me.Controls.Add(Me.MeaningTextBox)
        Me.Controls.Add(Me.Coptic_dictionary_one_row_1_QueryDataGridView)
        Me.Font = New System.Drawing.Font("Coptic Font", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "قاموس قبطي عربي"
        CType(Me.Coptic_dictionary_one_row_1_QueryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Coptic_dictionary_one_row_1_QueryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Coptic_dictionary_one_rowDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Coptic_dictionary_one_rowDataSet1 As Machine_Assisted_Translation_Ar.__Cpt.coptic_dictionary_one_rowDataSet1
    Friend WithEvents Coptic_dictionary_one_row_1_QueryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Coptic_dictionary_one_row_1_QueryTableAdapter As Machine_Assisted_Translation_Ar.__Cpt.coptic_dictionary_one_rowDataSet1TableAdapters.coptic_dictionary_one_row_1_QueryTableAdapter
    Friend WithEvents TableAdapterManager As Machine_Assisted_Translation_Ar.__Cpt.coptic_dictionary_one_rowDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents Coptic_dictionary_one_row_1_QueryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Coptic__WordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PronouncedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents English_AlphabetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents English_Alphabet_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word_KindTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word_GenderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word_RootTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MeaningTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
