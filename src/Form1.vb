Public Class Form1

    Private Sub KupacBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.KupacBindingSource.EndEdit()
        Me.KupacTableAdapter.Update(Me.BazaObjekti.Kupac)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A customer without a Datum shows today's date, and keeps Datum empty unless one is picked.
        Me.DatumDateTimePicker.DataBindings("Value").NullValue = Date.Today
        Me.KupacTableAdapter.Fill(Me.BazaObjekti.Kupac)
        ' Show the last record after loading.
        Me.KupacBindingSource.MoveLast()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The new row exists only in memory until Snimi saves it.
        Me.KupacBindingSource.AddNew()
        ' Show the new row, which AddNew puts at the end.
        Me.KupacBindingSource.MoveLast()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Validate and EndEdit push the focused control's pending edit into the current row first;
        ' without them Update would not save that edit.
        Me.Validate()
        Me.KupacBindingSource.EndEdit()
        Me.KupacTableAdapter.Update(Me.BazaObjekti.Kupac)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Slike|*.bmp;*.gif;*.jpg;*.jpeg;*.png"
        If dialog.ShowDialog() = DialogResult.OK Then
            ' The path goes into the field and, through its binding, into the customer's row.
            Me.PutanjaTextBox.Text = dialog.FileName
            Me.PutanjaTextBox.DataBindings("Text").WriteValue()
        End If

    End Sub

    Private Sub PutanjaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PutanjaTextBox.TextChanged
        ' Slika shows the picture whose path the customer on screen keeps in Putanja.
        If IO.File.Exists(Me.PutanjaTextBox.Text) Then
            Me.Slika.Image = Image.FromFile(Me.PutanjaTextBox.Text)
        Else
            Me.Slika.Image = Nothing
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.KupacBindingSource.MovePrevious()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.KupacBindingSource.MoveNext()

    End Sub
End Class
