''' <summary>
''' Drives Form2 as a user would. Each registration types a name, gender and location, clicks
''' Button1 and returns the text of the message box that Click closes. The form fills in the ID
''' number and date itself, so the tests read those boxes before saving and expect to find them in
''' the stored row.
''' </summary>
Public Class RegistrationFormTests
    Private Shared Function Register(ByVal form As Form, ByVal name As String, ByVal gender As String, ByVal location As String) As String
        Type(form, "Full_nameTextBox", name)
        Type(form, "GenderComboBox", gender)
        Type(form, "LocationTextBox", location)
        Return Click(form, "Button1")
    End Function

    <Fact>
    Public Sub SaveStoresEachRegistrationWithItsIdNumberAndDate()
        Dim file As String = NewDatabase()
        Using form As New Form2()
            form.Show()
            Dim first As String() = {Find(Of TextBox)(form, "Idy_numberTextBox").Text, Find(Of TextBox)(form, "Reg_dateTextBox").Text}
            Assert.Matches("^[A-Z0-9]{10}$", first(0))
            Assert.Matches("^\d{4}/\d\d/\d\d \d\d:\d\d:\d\d$", first(1))
            Assert.Equal("Record Saved", Register(form, "Ann Lee", "Female", "Nairobi"))

            Dim second As String() = {Find(Of TextBox)(form, "Idy_numberTextBox").Text, Find(Of TextBox)(form, "Reg_dateTextBox").Text}
            ' After a save, the form is expected to show a new ID number and an empty name box,
            ' ready for the next registration.
            Assert.NotEqual(first(0), second(0))
            Assert.Equal("", Find(Of TextBox)(form, "Full_nameTextBox").Text)
            Assert.Equal("Record Saved", Register(form, "Bob Kim", "Male", "Mombasa"))

            Assert.Equal({({first(0), "Ann Lee", "Female", "Nairobi", first(1)}), ({second(0), "Bob Kim", "Male", "Mombasa", second(1)})}, StoredRows(file))
        End Using
    End Sub

    <Fact>
    Public Sub SaveRequiresANameThatIsNotBlank()
        Dim file As String = NewDatabase()
        Using form As New Form2()
            form.Show()
            ' An empty name and a whitespace-only name must each be refused.
            For Each name As String In {"", "   "}
                Assert.Equal("All fields are required", Register(form, name, "Female", "Nairobi"))
            Next
        End Using
        ' Neither refused attempt may leave a row in the file.
        Assert.Empty(StoredRows(file))
    End Sub
End Class
