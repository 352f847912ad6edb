Public Class Form1

    Private Sub PracownicyBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.PracownicyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet1)

    End Sub

    Private Sub PracownicyBindingNavigatorSaveItem_Click_1(sender As System.Object, e As System.EventArgs) Handles PracownicyBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the focused control's pending edit to the row; without them
        ' UpdateAll would not save it. Under Mono they copy no control's value, so each binding
        ' writes its own (the photo too) into the current row first.
        Me.Validate()
        For Each binding As Binding In Me.BindingContext(Me.PracownicyBindingSource).Bindings
            binding.WriteValue()
        Next
        Me.PracownicyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet1)

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Mono's Binding drops the designer's formattingEnabled flag, and then a DBNull (no photo or
        ' date) pushed into a control throws; set again, the error is caught, and a photo that can't
        ' be shown is cleared rather than left from the previous employee, as .NET Framework does.
        For Each binding As Binding In Me.BindingContext(Me.PracownicyBindingSource).Bindings
            binding.FormattingEnabled = True
        Next
        AddHandler ZdjeciePictureBox.DataBindings("Image").BindingComplete, Sub(s, args) If args.Exception IsNot Nothing Then ZdjeciePictureBox.Image = Nothing
        ' Mono's BindingSource.AddNew stays on the old record; this runs after it, on the new one.
        AddHandler BindingNavigatorAddNewItem.Click, Sub() PracownicyBindingSource.MoveLast()
        Me.PracownicyTableAdapter.Fill(Me.Database1DataSet1.Pracownicy)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Cleared first so a cancelled dialog leaves FileName empty and the picture unchanged,
        ' rather than reloading the previous path.
        OpenFileDialog1.FileName = Nothing
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> Nothing Then
            ZdjeciePictureBox.ImageLocation = OpenFileDialog1.FileName
        End If
    End Sub
End Class
