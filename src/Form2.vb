''' <summary>
''' Looks up dictionary rows by Coptic, English or Arabic text. Each of the three text boxes feeds
''' two buttons: one passes the text as typed and one wraps it in %, and both call an adapter fill
''' method on the same dataset table. Load fills that table first. Button7 and Button8 step through
''' the binding source over it, and Button9 opens Form3. Because every search refills the one shared
''' table, each search changes which rows the navigation buttons walk.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the table with the adapter's default query at startup, so rows are shown before
        ' any search is run.
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter.Fill(Me.Coptic_dictionary_one_rowDataSet1.coptic_dictionary_one_row_1_Query)

    End Sub

    Private Sub RichTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim x1 As String
        ' The Coptic text goes to the query exactly as typed, and an empty box sends an empty
        ' string.
        x1 = Me.RichTextBox1.Text
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter.FillBycopticwordsearch( _
            Me.Coptic_dictionary_one_rowDataSet1.coptic_dictionary_one_row_1_Query, _
            x1)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim x As String
        ' Puts %, the SQL LIKE wildcard, on both sides, so "ab" is sent as "%ab%" and an empty box
        ' sends "%%".
        x = "%" + Me.RichTextBox1.Text + "%"
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter.FillBycopticwordsearch( _
            Me.Coptic_dictionary_one_rowDataSet1.coptic_dictionary_one_row_1_Query, _
            x)
    End Sub

    Private Sub RichTextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox2.TextChanged

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim x As String
        x = Me.RichTextBox2.Text
        ' Works like Button1 but sends RichTextBox2's English text unchanged.
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter.FillByenglishsearch( _
            Me.Coptic_dictionary_one_rowDataSet1.coptic_dictionary_one_row_1_Query, _
            x)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim x As String
        ' Wraps the English text in % the same way Button2 does.
        x = "%" + Me.RichTextBox2.Text + "%"
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter.FillByenglishsearch( _
            Me.Coptic_dictionary_one_rowDataSet1.coptic_dictionary_one_row_1_Query, _
            x)
    End Sub

    Private Sub RichTextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox3.TextChanged

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim x As String
        x = Me.RichTextBox3.Text
        ' Sends RichTextBox3's Arabic text unchanged.
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter.FillByarabicsearch( _
            Me.Coptic_dictionary_one_rowDataSet1.coptic_dictionary_one_row_1_Query, _
            x)
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Dim x As String
        ' Wraps the Arabic text in % as the other wildcard buttons do.
        x = "%" + Me.RichTextBox3.Text + "%"
        Me.Coptic_dictionary_one_row_1_QueryTableAdapter.FillByarabicsearch( _
            Me.Coptic_dictionary_one_rowDataSet1.coptic_dictionary_one_row_1_Query, _
            x)
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' On the last row, MoveNext leaves the position unchanged, so extra clicks do nothing.
        Me.Coptic_dictionary_one_row_1_QueryBindingSource.MoveNext()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' On the first row, MovePrevious likewise stays put.
        Me.Coptic_dictionary_one_row_1_QueryBindingSource.MovePrevious()
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        ' Shows VB's default instance of Form3, not a newly created form each click.
        Form3.Show()
    End Sub
End Class
