<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs Form2 as the program shows it, on the database file that the build puts beside it.
Public Class DictionaryWindowTests

    ''' <summary>
    ''' Reads cell 8 of every grid row as text. The tests compare these values with Arabic meanings,
    ''' so they depend on the meaning being the ninth column.
    ''' </summary>
    Private Shared Function Meanings(form As Form2) As String()
        Return form.Coptic_dictionary_one_row_1_QueryDataGridView.Rows.Cast(Of System.Windows.Forms.DataGridViewRow)().Select(Function(r) CStr(r.Cells(8).Value)).ToArray()
    End Function

    <Fact>
    Public Sub LoadListsEveryEntryAndPreviousNextHoldAtTheEnds()
        Using form As New Form2()
            form.Show()
            ' The seven meanings, and ⲛⲟⲩϯ shown first, are expected from the database file placed
            ' beside the build, in this order.
            Assert.Equal(New String() {"الله", "إنسان", "ماء", "نور", "امرأة", "يسمع", "نفس"}, Meanings(form))
            Assert.Equal("ⲛⲟⲩϯ", form.Coptic__WordTextBox.Text)
            ' Pressing Button7 on the first record is expected to keep ID at 1, so the previous
            ' button stops at the start rather than wrapping.
            form.Button7.PerformClick()
            Assert.Equal("1", form.IDTextBox.Text)
            form.Button8.PerformClick()
            Assert.Equal("إنسان", form.MeaningTextBox.Text)
            ' Seven clicks from the second record would run past the seventh entry, yet ID 7 is
            ' expected, so the next button stops at the last row.
            For i = 1 To 7
                form.Button8.PerformClick()
            Next
            Assert.Equal("7", form.IDTextBox.Text)
            Assert.Equal("ⲯⲩⲭⲏ", form.Coptic__WordTextBox.Text)
            form.Button7.PerformClick()
            Assert.Equal("6", form.IDTextBox.Text)
            ' Entry 6 is expected to have a blank gender field.
            Assert.Equal("", form.Word_GenderTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartFromAnotherFolderStillListsEveryEntry()
        ' The working folder is saved and put back in Finally, so the tests that run after this
        ' one, one at a time because of the assembly attribute, see the original folder.
        Dim folder = Environment.CurrentDirectory
        Environment.CurrentDirectory = System.IO.Path.GetTempPath()
        Try
            Dim app As New Machine_Assisted_Translation_Ar.__Cpt.My.MyApplication()
            ' OnCreateMainForm is non-public, so it is reached through reflection before the
            ' default Form2 instance is taken from My.Forms.
            app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app, Nothing)
            Using form = Machine_Assisted_Translation_Ar.__Cpt.My.MyProject.Forms.Form2
                form.Show()
                ' Seven rows while the temp folder is current shows that the database is found
                ' without relying on the working folder.
                Assert.Equal(7, Meanings(form).Length)
            End Using
        Finally
            Environment.CurrentDirectory = folder
        End Try
    End Sub

    ''' <summary>
    ''' For the same ⲟⲩ text, button 1 expects no rows and button 2 expects three, so the first
    ''' button of each pair matches whole text and the second matches part of it.
    ''' </summary>
    <Theory>
    <InlineData(1, "ⲙⲱⲟⲩ", "ماء")>
    <InlineData(1, "ⲟⲩ", "")>
    <InlineData(2, "ⲟⲩ", "الله,ماء,نور")>
    <InlineData(3, "romi", "إنسان")>
    <InlineData(4, "ou", "الله,ماء,نور")>
    <InlineData(5, "نور", "نور")>
    <InlineData(6, "ن", "إنسان,نور,نفس")>
    Public Sub EachSearchButtonNarrowsTheGridAndDetailBoxes(button As Integer, text As String, expected As String)
        Using form As New Form2()
            form.Show()
            ' Buttons share boxes in pairs. For example, button 4 gives (4-1)\2 = 1, which picks
            ' RichTextBox2.
            Dim box = {form.RichTextBox1, form.RichTextBox2, form.RichTextBox3}((button - 1) \ 2)
            box.Text = text
            Dim buttons = {form.Button1, form.Button2, form.Button3, form.Button4, form.Button5, form.Button6}
            buttons(button - 1).PerformClick()
            Assert.Equal(expected, String.Join(",", Meanings(form)))
            ' After a search, the detail boxes are expected to show the first row that remains.
            If expected <> "" Then Assert.Equal(expected.Split(","c)(0), form.MeaningTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpButtonReusesTheOneDefaultHelpWindow()
        Using form As New Form2()
            form.Show()
            form.Button9.PerformClick()
            form.Button9.PerformClick()
            ' Two clicks must leave a single Form3 open, and that form must be the My.Forms
            ' default instance.
            Dim open = System.Windows.Forms.Application.OpenForms.OfType(Of Form3)().ToArray()
            Assert.Single(open)
            Assert.Same(Machine_Assisted_Translation_Ar.__Cpt.My.MyProject.Forms.Form3, open(0))
            Assert.Equal("كيفية البحث في القاموس", open(0).Text)
            Assert.Contains("بحث جزئي", open(0).TextBox1.Text)
            ' It is closed by hand because Using disposes only Form2.
            open(0).Close()
        End Using
    End Sub
End Class
