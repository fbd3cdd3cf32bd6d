Public Class addsub
    ''' <summary>
    ''' Not assigned in this form; its value when the button is clicked is used both in the lookup
    ''' and in the insert.
    ''' </summary>
    Public sefrno As Integer
    Private Sub addsub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SubTableAdapter.Fill(Me.SvdDataSet._sub)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Fills sub1 with rows matching the four values; CInt throws if either text box is not
        ' numeric.
        Me.Sub1TableAdapter.FillBy(Me.SvdDataSet.sub1, ComboBox1.SelectedValue, sefrno, CInt(eshahno.Text), CInt(adadno.Text))
        If SvdDataSet.sub1.Rows.Count = 0 Then
            ' Inserts only when the lookup found nothing, which avoids a duplicate row for the
            ' same four values.
            Me.Sub1TableAdapter.InsertsubQuery(ComboBox1.SelectedValue, ComboBox1.Text, sefrno, CInt(eshahno.Text), CInt(adadno.Text))
            MsgBox("تمت إضافة النص", MsgBoxStyle.OkOnly, "برنامج النصوص")
        Else
            MsgBox("النص موجود", MsgBoxStyle.OkOnly, "برنامج النصوص")
        End If
        ' The form closes whether or not a row was added.
        Me.Close()
    End Sub
End Class
