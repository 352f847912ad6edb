Public Class Form1

    Private Sub PracownicyBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.PracownicyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet1)

    End Sub

    Private Sub PracownicyBindingNavigatorSaveItem_Click_1(sender As System.Object, e As System.EventArgs) Handles PracownicyBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the focused control's pending edit to the row; without them
        ' UpdateAll would not save it.
        Me.Validate()
        Me.PracownicyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database1DataSet1)

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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
