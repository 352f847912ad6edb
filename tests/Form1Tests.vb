' Form1 as the program builds it, against the tests' own database (App.config), laid anew for
' each test with Jan (red photo), Anna (no photo, no birth date) and Piotr (blue photo).
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Seeds and checks the same database the form saves to, since it reads the same connection
    ''' string name.
    ''' </summary>
    Private ReadOnly Connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Database1ConnectionString").ConnectionString)
    ''' <summary>
    ''' Kept as PNG bytes so the seeded photos can later be compared byte for byte with what the
    ''' database holds.
    ''' </summary>
    Private ReadOnly Red As Byte() = PngOf(Color.Red)
    Private ReadOnly Blue As Byte() = PngOf(Color.Blue)
    Private Form As Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test starts from these three rows.
    ''' </summary>
    Public Sub New()
        Connection.Open()
        ' RESTART IDENTITY gives the seeded rows Ids 1, 2 and 3, so the next insert gets 4, as the
        ' tests assume.
        Execute("TRUNCATE ""Pracownicy"" RESTART IDENTITY")
        Execute("INSERT INTO ""Pracownicy"" (""Imie"", ""Nazwisko"", ""Data_urodzenia"", ""zdjecie"") VALUES ('Jan', 'Kowalski', '1985-03-01', @p0), ('Anna', 'Nowak', NULL, NULL), ('Piotr', 'Lis', '2000-02-02', @p1)", Red, Blue)
        Form = Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Connection.Dispose()
    End Sub

    ''' <summary>
    ''' Show raises the form's Load event, which the constructor alone would not.
    ''' </summary>
    Private Shared Function Start() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Function Execute(sql As String, ParamArray values As Object()) As Object
        Using command As New NpgsqlCommand(sql, Connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, values(i))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Only pixel (0,0) gets the colour, and Shown reads back exactly that pixel.
    ''' </summary>
    Private Shared Function PngOf(color As Color) As Byte()
        Using bitmap As New Bitmap(4, 4), stream As New MemoryStream()
            bitmap.SetPixel(0, 0, color)
            bitmap.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

    Private Function Shown() As String
        Dim picture As Bitmap = Form.ZdjeciePictureBox.Image
        ' Jan with the red photo gives "Jan Kowalski ffff0000", the hex ARGB name of the pixel; a
        ' row without an image gives "-" in its place.
        Return Form.ImieTextBox.Text & " " & Form.NazwiskoTextBox.Text & " " & If(picture Is Nothing, "-", picture.GetPixel(0, 0).Name)
    End Function

    <Fact>
    Public Sub StartShowsTheFirstEmployee()
        Assert.Equal(3, Form.PracownicyBindingSource.Count)
        Assert.Equal("Jan Kowalski ffff0000", Shown())
        Assert.Equal(New Date(1985, 3, 1), Form.Data_urodzeniaDateTimePicker.Value.Date)
    End Sub

    <Fact>
    Public Sub BrowsingShowsEachEmployeeWithItsOwnPhotoOrNone()
        Form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Anna Nowak -", Shown())
        Form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("Piotr Lis ff0000ff", Shown())
        Form.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal("Anna Nowak -", Shown())
        Form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("Jan Kowalski ffff0000", Shown())
    End Sub

    <Fact>
    Public Sub AddedEmployeeIsInsertedGetsItsIdAndSavesAgain()
        Form.BindingNavigatorAddNewItem.PerformClick()
        ' Both names are empty and there is no image, so two spaces then "-".
        Assert.Equal("  -", Shown())
        ' Focusing first means the save must take in an edit still held by the control.
        Form.ImieTextBox.Focus()
        Form.ImieTextBox.Text = "Ewa"
        Form.PracownicyBindingNavigatorSaveItem.PerformClick()
        ' The temporary Id was replaced by the one the database returned.
        Assert.Equal("4", Form.IdTextBox.Text)
        Assert.Equal("Ewa", Execute("SELECT ""Imie"" FROM ""Pracownicy"" WHERE ""Id"" = 4"))
        Form.ImieTextBox.Text = "Ewelina"
        Form.PracownicyBindingNavigatorSaveItem.PerformClick()
        ' Exactly one row above Id 3, now renamed, shows the second save updated row 4 instead of
        ' inserting it again.
        Assert.Equal("Ewelina", Execute("SELECT string_agg(""Imie"", ',') FROM ""Pracownicy"" WHERE ""Id"" > 3"))
    End Sub

    <Fact>
    Public Sub EditSavedWhileTheBoxHasFocusReachesTheDatabase()
        Form.NazwiskoTextBox.Focus()
        Form.NazwiskoTextBox.Text = "Nowakowski"
        Form.PracownicyBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Jan Nowakowski", Execute("SELECT ""Imie"" || ' ' || ""Nazwisko"" FROM ""Pracownicy"" WHERE ""Id"" = 1"))
    End Sub

    <Fact>
    Public Sub DeletedEmployeeIsRemovedFromTheDatabase()
        Form.BindingNavigatorMoveNextItem.PerformClick()
        Form.BindingNavigatorDeleteItem.PerformClick()
        Form.PracownicyBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Jan,Piotr", Execute("SELECT string_agg(""Imie"", ',' ORDER BY ""Id"") FROM ""Pracownicy"""))
    End Sub

    <Fact>
    Public Sub SavedPhotoLandsInThatEmployeeAloneAndShowsAfterARestart()
        Form.BindingNavigatorMoveNextItem.PerformClick()
        Form.ZdjeciePictureBox.Image = New Bitmap(New MemoryStream(PngOf(Color.Lime)))
        Form.PracownicyBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(Red, Execute("SELECT ""zdjecie"" FROM ""Pracownicy"" WHERE ""Id"" = 1"))
        Assert.Equal(Blue, Execute("SELECT ""zdjecie"" FROM ""Pracownicy"" WHERE ""Id"" = 3"))
        ' A fresh form shows that the photo came from the database, not from the old form's
        ' memory.
        Form.Dispose()
        Form = Start()
        Form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Anna Nowak ff00ff00", Shown())
    End Sub

    <Fact>
    Public Sub AFailedSaveRollsBackTheWholeSave()
        Form.BindingNavigatorAddNewItem.PerformClick()
        Form.BindingNavigatorMoveFirstItem.PerformClick()
        Form.BindingNavigatorDeleteItem.PerformClick()
        ' Jan vanishes under the form, so the save inserts the new row and then its delete of Id 1
        ' matches nothing.
        Execute("DELETE FROM ""Pracownicy"" WHERE ""Id"" = 1")
        Assert.Throws(Of DBConcurrencyException)(Sub() Form.PracownicyBindingNavigatorSaveItem.PerformClick())
        ' Two rows, Anna and Piotr, mean the insert that had already run was rolled back with the
        ' failed delete.
        Assert.Equal(2L, Execute("SELECT count(*) FROM ""Pracownicy"""))
    End Sub
End Class
