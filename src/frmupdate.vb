Public Class frmupdate

    Private Sub update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub FillBy3ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Register_tblTableAdapter.FillBy3(Me.SimulationDataSet.register_tbl, Me.TextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' TextBox1 is also bound to idy_number, and ClearBeforeFill empties register_tbl
            ' first, so a search with no match leaves every field blank.
            Me.Register_tblTableAdapter.FillBy3(Me.SimulationDataSet.register_tbl, Me.TextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.Full_nameTextBox.Text = "" Or Me.LocationTextBox.Text = "" Or Me.GenderComboBox.Text = "" Then

            MsgBox("All fields are required")
        Else
            Me.Validate()
            ' EndEdit commits pending edits from the bound controls to the row; without it
            ' UpdateAll would miss them.
            Me.Register_tblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SimulationDataSet)
            MsgBox("Update Successfull")
        End If


    End Sub


End Class
