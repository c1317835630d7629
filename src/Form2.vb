''' <summary>
''' A data-entry form for register records, bound to Register_tblBindingSource. Loading the form
''' starts a blank row and fills it with a random ID and the current time. The button checks that
''' name, location and gender are filled in, then writes every pending change through
''' TableAdapterManager. It then starts the next row the same way.
''' </summary>
Public Class Form2
    Private Sub Register_tblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
     
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Register_tblBindingSource.AddNew()
        rndString()
        Reg_dateTextBox.Text = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Puts ten characters from 36 symbols into Idy_numberTextBox, giving 36^10 possible IDs.
    ''' </summary>
    Sub rndString()
        Dim strBuilder As New Text.StringBuilder
        Dim chars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ1234567890"
        Dim rnd As Random = New Random
        Dim length As Integer = 10
        For i As Integer = 1 To length
            ' Next's upper bound is exclusive, so the index runs from 0 to 35 and always falls
            ' inside chars.
            strBuilder.Append(chars.Chars(rnd.Next(0, chars.Length)))
        Next
        Idy_numberTextBox.Text = strBuilder.ToString()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Trim makes a field holding only spaces count as empty.
        If Full_nameTextBox.Text.Trim = "" Or LocationTextBox.Text.Trim = "" Or GenderComboBox.Text.Trim = "" Then
            MsgBox("All fields are required")
        Else
            ' Enabled so that both boxes take part in ValidateChildren, which skips controls that
            ' cannot be selected.
            Idy_numberTextBox.Enabled = True
            Reg_dateTextBox.Enabled = True
            Me.ValidateChildren()
            ' EndEdit commits the row's pending edits, so UpdateAll sees them.
            Me.Register_tblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SimulationDataSet)
            Me.Register_tblBindingSource.AddNew()
            ' MoveLast makes the bound controls show the new blank row.
            Me.Register_tblBindingSource.MoveLast()
            rndString()
            Reg_dateTextBox.Text = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")
            MsgBox("Record Saved")
            Idy_numberTextBox.Enabled = False
            Reg_dateTextBox.Enabled = False
        End If
    End Sub

    Private Sub Reg_dateTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reg_dateTextBox.TextChanged

    End Sub
End Class
