' A Windows form that looks up rows in two typed datasets as the user types or changes numeric
' boxes, and shows the first match in labels and rich text boxes. getadad fills
' SvdDataSet.DataTable1 and getaya fills QuranDataSet.Qr2, and each result turns its copy button
' on or off. The copy buttons put brace-delimited text on the clipboard and then call api.Palsend.
' A third text box searches Qr1 or verse, depending on the selected tab. NumericUpDown4 then steps
' through those results, using the range the search set.
Imports System.Data.SqlClient
Public Class quick

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        getadad()
    End Sub
    ''' <summary>
    ''' Clearing first means an empty TextBox1 skips Fill and lands in the zero-row branch, which
    ''' blanks the fields and disables Button1. TextBox1.Text is passed twice as a query parameter.
    ''' Only row 0 is ever shown.
    ''' </summary>
    Sub getadad()
        SvdDataSet.DataTable1.Clear()
        If TextBox1.Text <> "" Then
            Me.DataTable1TableAdapter.Fill(Me.SvdDataSet.DataTable1, TextBox1.Text, Me.TextBox1.Text, NumericUpDown1.Value, NumericUpDown2.Value)
        End If
        If SvdDataSet.DataTable1.Rows.Count > 0 Then
            Button1.Enabled = True
            sefr.Text = SvdDataSet.DataTable1.Rows(0).Item(0)
            eshah.Text = SvdDataSet.DataTable1.Rows(0).Item(1)
            adad.Text = SvdDataSet.DataTable1.Rows(0).Item(2)
            RichTextBox1.Text = SvdDataSet.DataTable1.Rows(0).Item(3)
        Else
            Button1.Enabled = False
            sefr.Text = ""
            eshah.Text = ""
            adad.Text = ""
            RichTextBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Handling KeyUp as well as ValueChanged refreshes the lookup while digits are typed, so one
    ''' edit can run getadad more than once.
    ''' </summary>
    Private Sub NumericUpDown1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown1.KeyUp, NumericUpDown2.KeyUp

        getadad()

    End Sub
      Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged
              getadad()
    End Sub

    ''' <summary>
    ''' Same pattern as getadad, with one text parameter and one numeric parameter. Row 0 feeds
    ''' sora, aya and RichTextBox2.
    ''' </summary>
    Sub getaya()
        QuranDataSet.Qr2.Clear()
        If TextBox2.Text <> "" Then
            Me.Qr2TableAdapter.Fill(QuranDataSet.Qr2, TextBox2.Text, NumericUpDown3.Value)
        End If
        If QuranDataSet.Qr2.Rows.Count > 0 Then
            Button2.Enabled = True
            ' Column order differs from DataTable1: item 2 goes to sora, item 0 to aya, and item 1
            ' to the text box.
            sora.Text = QuranDataSet.Qr2.Rows(0).Item(2)
            aya.Text = QuranDataSet.Qr2.Rows(0).Item(0)
            RichTextBox2.Text = QuranDataSet.Qr2.Rows(0).Item(1)
        Else
            Button2.Enabled = False
            sora.Text = ""
            aya.Text = ""
            RichTextBox2.Text = ""
        End If
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        getaya()
    End Sub
    Private Sub NumericUpDown3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown3.KeyUp
        getaya()
    End Sub
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        getaya()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Builds two brace groups: the first wraps sefr and eshah around a fixed letter, the
        ' second puts adad and the trimmed text after a fixed prefix. UnicodeText keeps the Arabic
        ' characters intact.
        My.Computer.Clipboard.SetText("{" & sefr.Text & " إ " & eshah.Text & "}{ع " & adad.Text & " " & RichTextBox1.Text.Trim & "}", TextDataFormat.UnicodeText)
        ' Runs only after the clipboard has been set, passing the window value held in
        ' MDIParent1.hwndi(1).
        api.Palsend(MDIParent1.hwndi(1))
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Computer.Clipboard.SetText("{سورة " & sora.Text & " الآية " & aya.Text & "}{" & RichTextBox2.Text.Trim & "}", TextDataFormat.UnicodeText)
        api.Palsend(MDIParent1.hwndi(1))
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Search needs at least three characters. Shorter text blanks both verse boxes, empties
        ' the counter and leaves the last results and labels in place.
        If TextBox3.TextLength > 2 Then


            ' Tab index 0 searches Qr1 and drives Button2 and the second set of fields. Any other
            ' tab searches verse and drives Button1 and the first set.
            If TabControl1.SelectedIndex = 0 Then
                Qr1TableAdapter.Fill(QuranDataSet.Qr1, TextBox3.Text)
                If QuranDataSet.Qr1.Rows.Count > 0 Then
                    Button2.Enabled = True
                    ' With 5 rows the label reads "5/" and the spinner range becomes 1 to 5, so
                    ' each spinner value n maps to row n-1.
                    result.Text = QuranDataSet.Qr1.Rows.Count & "/"
                    NumericUpDown4.Maximum = QuranDataSet.Qr1.Rows.Count
                    ' Raising Minimum from a zero range lifts Value to 1. That raises
                    ' ValueChanged, so the handler below already shows row 0 before these lines
                    ' set it again.
                    NumericUpDown4.Minimum = 1

                    RichTextBox2.Text = QuranDataSet.Qr1.Rows(0).Item(1)
                    sora.Text = QuranDataSet.Qr1.Rows(0).Item(2)
                    aya.Text = QuranDataSet.Qr1.Rows(0).Item(3)
                Else
                    Button2.Enabled = False
                    result.Text = "/0"
                    sora.Text = ""
                    aya.Text = ""
                    RichTextBox2.Text = ""
                    ' A zero range pins Value at 0, so NumericUpDown4_ValueChanged skips its row
                    ' lookup.
                    NumericUpDown4.Minimum = 0
                    NumericUpDown4.Maximum = 0
                End If
            Else
                VerseTableAdapter.Fill(SvdDataSet.verse, TextBox3.Text)
                If SvdDataSet.verse.Rows.Count > 0 Then
                    Button1.Enabled = True
                    result.Text = SvdDataSet.verse.Rows.Count & "/"
                    NumericUpDown4.Maximum = SvdDataSet.verse.Rows.Count
                    NumericUpDown4.Minimum = 1
                    ' The verse table orders its columns differently: item 2 is the text, item 0
                    ' sefr, item 3 eshah and item 1 adad.
                    RichTextBox1.Text = SvdDataSet.verse.Rows(0).Item(2)
                    sefr.Text = SvdDataSet.verse.Rows(0).Item(0)
                    eshah.Text = SvdDataSet.verse.Rows(0).Item(3)
                    adad.Text = SvdDataSet.verse.Rows(0).Item(1)
                Else
                    Button1.Enabled = False
                    result.Text = "/0"
                    NumericUpDown4.Minimum = 0
                    NumericUpDown4.Maximum = 0
                    sefr.Text = ""
                    eshah.Text = ""
                    adad.Text = ""
                    RichTextBox1.Text = ""
                End If
            End If
        Else
            RichTextBox1.Text = ""
            RichTextBox2.Text = ""
            NumericUpDown4.Minimum = 0
            NumericUpDown4.Maximum = 0
        End If
    End Sub
    ''' <summary>
    ''' These fields are never assigned, so the forwarded calls pass Nothing; the handlers they call
    ''' do not read sender or e.
    ''' </summary>
    Dim sen As Object, ev As System.EventArgs
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Switching tabs reruns the TextBox3 search against the newly selected table, so the
        ' spinner range matches that table's rows.
        TextBox3_TextChanged(sen, ev)
    End Sub
    Private Sub NumericUpDown4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown4.KeyUp
        ' Forwards key presses so a typed position is applied without waiting for ValueChanged.
        NumericUpDown4_ValueChanged(sen, ev)
    End Sub
    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        ' Value 0 means no results. For example, a value of 3 reads row index 2 of whichever table
        ' the current tab searched.
        If NumericUpDown4.Value > 0 Then
            If TabControl1.SelectedIndex = 0 Then
                RichTextBox2.Text = QuranDataSet.Qr1.Rows(NumericUpDown4.Value - 1).Item(1)
                sora.Text = QuranDataSet.Qr1.Rows(NumericUpDown4.Value - 1).Item(2)
                aya.Text = QuranDataSet.Qr1.Rows(NumericUpDown4.Value - 1).Item(3)
            Else
                RichTextBox1.Text = SvdDataSet.verse.Rows(NumericUpDown4.Value - 1).Item(2)
                sefr.Text = SvdDataSet.verse.Rows(NumericUpDown4.Value - 1).Item(0)
                eshah.Text = SvdDataSet.verse.Rows(NumericUpDown4.Value - 1).Item(3)
                adad.Text = SvdDataSet.verse.Rows(NumericUpDown4.Value - 1).Item(1)
            End If
        End If
    End Sub
End Class
