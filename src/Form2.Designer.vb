<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Idy_numberLabel As System.Windows.Forms.Label
        Dim Full_nameLabel As System.Windows.Forms.Label
        Dim GenderLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim Reg_dateLabel As System.Windows.Forms.Label
        Me.Idy_numberTextBox = New System.Windows.Forms.TextBox()
        Me.Register_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimulationDataSet = New simulation.simulationDataSet()
        Me.Full_nameTextBox = New System.Windows.Forms.TextBox()
        Me.GenderComboBox = New System.Windows.Forms.ComboBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.Register_tblTableAdapter = New simulation.simulationDataSetTableAdapters.register_tblTableAdapter()
        Me.TableAdapterManager = New simulation.simulationDataSetTableAdapters.TableAdapterManager()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Reg_dateTextBox = New System.Windows.Forms.TextBox()
        Idy_numberLabel = New System.Windows.Forms.Label()
        Full_nameLabel = New System.Windows.Forms.Label()
        GenderLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Reg_dateLabel = New System.Windows.Forms.Label()
        CType(Me.Register_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimulationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Idy_numberLabel
        '
        Idy_numberLabel.AutoSize = True
        Idy_numberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Idy_numberLabel.Location = New System.Drawing.Point(70, 96)
        Idy_numberLabel.Name = "Idy_numberLabel"
        Idy_numberLabel.Size = New System.Drawing.Size(72, 16)
        Idy_numberLabel.TabIndex = 4
        Idy_numberLabel.Text = "ID number:"
        '
        'Full_nameLabel
        '
        Full_nameLabel.AutoSize = True
        Full_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Full_nameLabel.Location = New System.Drawing.Point(70, 136)
        Full_nameLabel.Name = "Full_nameLabel"
        Full_nameLabel.Size = New System.Drawing.Size(69, 16)
        Full_nameLabel.TabIndex = 6
        Full_nameLabel.Text = "Full name:"
        '
        'GenderLabel
        '
        GenderLabel.AutoSize = True
        GenderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GenderLabel.Location = New System.Drawing.Point(70, 178)
        GenderLabel.Name = "GenderLabel"
        GenderLabel.Size = New System.Drawing.Size(56, 16)
        GenderLabel.TabIndex = 8
        GenderLabel.Text = "Gender:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LocationLabel.Location = New System.Drawing.Point(70, 218)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(62, 16)
        LocationLabel.TabIndex = 10
        LocationLabel.Text = "Location:"
        '
        'Reg_dateLabel
        '
        Reg_dateLabel.AutoSize = True
        Reg_dateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Reg_dateLabel.Location = New System.Drawing.Point(29, 270)
        Reg_dateLabel.Name = "Reg_dateLabel"
        Reg_dateLabel.Size = New System.Drawing.Size(113, 16)
        Reg_dateLabel.TabIndex = 12
        Reg_dateLabel.Text = "Registration date:"
        '
        'Idy_numberTextBox
        '
        Me.Idy_numberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "idy_number", True))
        Me.Idy_numberTextBox.Enabled = False
        Me.Idy_numberTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Idy_numberTextBox.Location = New System.Drawing.Point(148, 93)
        Me.Idy_numberTextBox.Name = "Idy_numberTextBox"
        Me.Idy_numberTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Idy_numberTextBox.TabIndex = 5
        '
        'Register_tblBindingSource
        '
        Me.Register_tblBindingSource.DataMember = "register_tbl"
        Me.Register_tblBindingSource.DataSource = Me.SimulationDataSet
        '
        'SimulationDataSet
        '
        Me.SimulationDataSet.DataSetName = "simulationDataSet"
        Me.SimulationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Full_nameTextBox
        '
        Me.Full_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "full_name", True))
        Me.Full_nameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Full_nameTextBox.Location = New System.Drawing.Point(148, 133)
        Me.Full_nameTextBox.Name = "Full_nameTextBox"
        Me.Full_nameTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Full_nameTextBox.TabIndex = 7
        '
        'GenderComboBox
        '
        Me.GenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "gender", True))
        Me.GenderComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenderComboBox.FormattingEnabled = True
        Me.GenderComboBox.Items.AddRange(New Object() {"Male", "Female"})
        Me.GenderComboBox.Location = New System.Drawing.Point(148, 175)
        Me.GenderComboBox.Name = "GenderComboBox"
        Me.GenderComboBox.Size = New System.Drawing.Size(200, 24)
        Me.GenderComboBox.TabIndex = 9
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "location", True))
        Me.LocationTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationTextBox.Location = New System.Drawing.Point(148, 215)
        Me.LocationTextBox.Multiline = True
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(200, 39)
        Me.LocationTextBox.TabIndex = 11
        '
        'Register_tblTableAdapter
        '
        Me.Register_tblTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.register_tblTableAdapter = Me.Register_tblTableAdapter
        Me.TableAdapterManager.UpdateOrder = simulation.simulationDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(235, 302)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 28)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(128, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 25)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Registration Form"
        '
        'Reg_dateTextBox
        '
        Me.Reg_dateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "reg_date", True))
        Me.Reg_dateTextBox.Enabled = False
        Me.Reg_dateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reg_dateTextBox.Location = New System.Drawing.Point(148, 270)
        Me.Reg_dateTextBox.Name = "Reg_dateTextBox"
        Me.Reg_dateTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Reg_dateTextBox.TabIndex = 16
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(463, 361)
        Me.Controls.Add(Me.Reg_dateTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Idy_numberLabel)
        Me.Controls.Add(Me.Idy_numberTextBox)
        Me.Controls.Add(Full_nameLabel)
        Me.Controls.Add(Me.Full_nameTextBox)
        Me.Controls.Add(GenderLabel)
        Me.Controls.Add(Me.GenderComboBox)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(Reg_dateLabel)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registration "
        CType(Me.Register_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimulationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimulationDataSet As simulation.simulationDataSet
    Friend WithEvents Register_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Register_tblTableAdapter As simulation.simulationDataSetTableAdapters.register_tblTableAdapter
    Friend WithEvents TableAdapterManager As simulation.simulationDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Idy_numberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Full_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenderComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Reg_dateTextBox As System.Windows.Forms.TextBox
End Class
