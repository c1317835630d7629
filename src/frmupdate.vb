''' <summary>
''' Edits register_tbl rows: the search button loads rows matching TextBox1 through FillBy3 into the
''' dataset that the form's fields are bound to, and the save button writes edits back with
''' TableAdapterManager.UpdateAll. Saving sends only what the dataset holds, so an edit needs a
''' search that loaded a row first.
''' </summary>
Public Class frmupdate

    Private Sub update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Runs the same search as Button2 but leaves the fields as they are when nothing matches.
    ''' </summary>
    Private Sub FillBy3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Register_tblTableAdapter.FillBy3(Me.SimulationDataSet.register_tbl, Me.TextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' ClearBeforeFill empties register_tbl first, but the bound fields keep their text
            ' when no row matches, so a search with no match blanks them, TextBox1 included.
            If Me.Register_tblTableAdapter.FillBy3(Me.SimulationDataSet.register_tbl, Me.TextBox1.Text) = 0 Then
                For Each field As System.Windows.Forms.Control In New System.Windows.Forms.Control() {TextBox1, Idy_numberTextBox, Full_nameTextBox, GenderComboBox, LocationTextBox, Reg_dateTextBox}
                    field.Text = ""
                Next
            End If
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only name, location and gender are checked, and only for being blank after trimming.
        If Me.Full_nameTextBox.Text.Trim = "" Or Me.LocationTextBox.Text.Trim = "" Or Me.GenderComboBox.Text.Trim = "" Then

            MsgBox("All fields are required")
        Else
            ' Validate pushes the focused control's value into its binding, and EndEdit then
            ' commits it to the row, so the last edit reaches UpdateAll.
            Me.Validate()
            Me.Register_tblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SimulationDataSet)
            MsgBox("Update Successfull")
        End If


    End Sub


End Class
