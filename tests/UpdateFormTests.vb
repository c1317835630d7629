''' <summary>
''' Drives frmupdate. TextBox1 takes an ID number, Button2 searches for it and loads the record into
''' the bound boxes, and Button1 saves the edit. The results are checked against the form's boxes,
''' the message box text and the rows read back from the database file.
''' </summary>
Public Class UpdateFormTests
    <Fact>
    Public Sub SearchShowsTheRecordAndSaveStoresTheEdit()
        Dim file As String = NewDatabase({"AAAA111111", "Ann Lee", "Female", "Nairobi", "2026/12/01 10:00:00"},
                                         {"BBBB222222", "Bob Kim", "Male", "Mombasa", "2026/12/02 11:00:00"})
        Using form As New frmupdate()
            form.Show()
            Type(form, "TextBox1", "BBBB222222")
            Click(form, "Button2")
            ' The search must load every field of Bob's record, including the stored registration
            ' date, into the edit boxes.
            Assert.Equal({"BBBB222222", "Bob Kim", "Male", "Mombasa", "2026/12/02 11:00:00"},
                         {"Idy_numberTextBox", "Full_nameTextBox", "GenderComboBox", "LocationTextBox", "Reg_dateTextBox"}.Select(Function(n) Find(Of Control)(form, n).Text))

            ' Typing another ID number in the search box without searching leaves the record's own ID as it was.
            Type(form, "TextBox1", "AAAA111111")
            Type(form, "LocationTextBox", "Kisumu")
            ' The expected text keeps the form's own spelling, since the comparison is exact.
            Assert.Equal("Update Successfull", Click(form, "Button1"))
        End Using
        ' Ann's row stays unchanged, and only Bob's location is edited, even though TextBox1 held
        ' Ann's number at the time of the save.
        Assert.Equal({({"AAAA111111", "Ann Lee", "Female", "Nairobi", "2026/12/01 10:00:00"}),
                      ({"BBBB222222", "Bob Kim", "Male", "Kisumu", "2026/12/02 11:00:00"})}, StoredRows(file))
    End Sub

    <Fact>
    Public Sub SaveRequiresFieldsAndASearchWithNoMatchBlanksThem()
        Dim file As String = NewDatabase({"BBBB222222", "Bob Kim", "Male", "Mombasa", "2026/12/02 11:00:00"})
        Using form As New frmupdate()
            form.Show()
            Type(form, "TextBox1", "BBBB222222")
            Click(form, "Button2")
            ' A location of spaces only counts as blank.
            Type(form, "LocationTextBox", "   ")
            Assert.Equal("All fields are required", Click(form, "Button1"))

            Type(form, "TextBox1", "NOSUCHID00")
            Click(form, "Button2")
            ' A search with no match is expected to clear every box, including the search box
            ' itself.
            Assert.All({"TextBox1", "Idy_numberTextBox", "Full_nameTextBox", "GenderComboBox", "LocationTextBox", "Reg_dateTextBox"}, Sub(n) Assert.Equal("", Find(Of Control)(form, n).Text))
            Assert.Equal("All fields are required", Click(form, "Button1"))
        End Using
        ' Neither refused save may change Bob's stored row.
        Assert.Equal({({"BBBB222222", "Bob Kim", "Male", "Mombasa", "2026/12/02 11:00:00"})}, StoredRows(file))
    End Sub
End Class
