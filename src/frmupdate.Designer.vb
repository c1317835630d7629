<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmupdate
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
        Me.SimulationDataSet = New simulation.simulationDataSet()
        Me.Register_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Register_tblTableAdapter = New simulation.simulationDataSetTableAdapters.register_tblTableAdapter()
        Me.TableAdapterManager = New simulation.simulationDataSetTableAdapters.TableAdapterManager()
        Me.Reg_dateTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Idy_numberTextBox = New System.Windows.Forms.TextBox()
        Me.Full_nameTextBox = New System.Windows.Forms.TextBox()
        Me.GenderComboBox = New System.Windows.Forms.ComboBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Dim Label2 As System.Windows.Forms.Label
        Idy_numberLabel = New System.Windows.Forms.Label()
        Full_nameLabel = New System.Windows.Forms.Label()
        GenderLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        Reg_dateLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.SimulationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Register_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Idy_numberLabel
        '
        Idy_numberLabel.AutoSize = True
        Idy_numberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Idy_numberLabel.Location = New System.Drawing.Point(109, 166)
        Idy_numberLabel.Name = "Idy_numberLabel"
        Idy_numberLabel.Size = New System.Drawing.Size(72, 16)
        Idy_numberLabel.TabIndex = 17
        Idy_numberLabel.Text = "ID number:"
        '
        'Full_nameLabel
        '
        Full_nameLabel.AutoSize = True
        Full_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Full_nameLabel.Location = New System.Drawing.Point(109, 206)
        Full_nameLabel.Name = "Full_nameLabel"
        Full_nameLabel.Size = New System.Drawing.Size(69, 16)
        Full_nameLabel.TabIndex = 19
        Full_nameLabel.Text = "Full name:"
        '
        'GenderLabel
        '
        GenderLabel.AutoSize = True
        GenderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GenderLabel.Location = New System.Drawing.Point(109, 248)
        GenderLabel.Name = "GenderLabel"
        GenderLabel.Size = New System.Drawing.Size(56, 16)
        GenderLabel.TabIndex = 21
        GenderLabel.Text = "Gender:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LocationLabel.Location = New System.Drawing.Point(109, 288)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(62, 16)
        LocationLabel.TabIndex = 23
        LocationLabel.Text = "Location:"
        '
        'Reg_dateLabel
        '
        Reg_dateLabel.AutoSize = True
        Reg_dateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Reg_dateLabel.Location = New System.Drawing.Point(68, 329)
        Reg_dateLabel.Name = "Reg_dateLabel"
        Reg_dateLabel.Size = New System.Drawing.Size(113, 16)
        Reg_dateLabel.TabIndex = 25
        Reg_dateLabel.Text = "Registration date:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(96, 76)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(109, 16)
        Label2.TabIndex = 34
        Label2.Text = "Enter ID Number:"
        '
        'SimulationDataSet
        '
        Me.SimulationDataSet.DataSetName = "simulationDataSet"
        Me.SimulationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Register_tblBindingSource
        '
        Me.Register_tblBindingSource.DataMember = "register_tbl"
        Me.Register_tblBindingSource.DataSource = Me.SimulationDataSet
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
        'Reg_dateTextBox
        '
        Me.Reg_dateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "reg_date", True))
        Me.Reg_dateTextBox.Enabled = False
        Me.Reg_dateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reg_dateTextBox.Location = New System.Drawing.Point(187, 329)
        Me.Reg_dateTextBox.Name = "Reg_dateTextBox"
        Me.Reg_dateTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Reg_dateTextBox.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(191, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 25)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Update Form"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(274, 374)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 28)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Idy_numberTextBox
        '
        Me.Idy_numberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "idy_number", True))
        Me.Idy_numberTextBox.Enabled = False
        Me.Idy_numberTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Idy_numberTextBox.Location = New System.Drawing.Point(187, 163)
        Me.Idy_numberTextBox.Name = "Idy_numberTextBox"
        Me.Idy_numberTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Idy_numberTextBox.TabIndex = 18
        '
        'Full_nameTextBox
        '
        Me.Full_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "full_name", True))
        Me.Full_nameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Full_nameTextBox.Location = New System.Drawing.Point(187, 203)
        Me.Full_nameTextBox.Name = "Full_nameTextBox"
        Me.Full_nameTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Full_nameTextBox.TabIndex = 20
        '
        'GenderComboBox
        '
        Me.GenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "gender", True))
        Me.GenderComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenderComboBox.FormattingEnabled = True
        Me.GenderComboBox.Items.AddRange(New Object() {"Male", "Female"})
        Me.GenderComboBox.Location = New System.Drawing.Point(187, 245)
        Me.GenderComboBox.Name = "GenderComboBox"
        Me.GenderComboBox.Size = New System.Drawing.Size(200, 24)
        Me.GenderComboBox.TabIndex = 22
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "location", True))
        Me.LocationTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationTextBox.Location = New System.Drawing.Point(187, 285)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(200, 22)
        Me.LocationTextBox.TabIndex = 24
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(360, 73)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "Search"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Register_tblBindingSource, "idy_number", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(207, 73)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(147, 22)
        Me.TextBox1.TabIndex = 33
        '
        'frmupdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(503, 423)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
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
        Me.Name = "frmupdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UPDATE"
        CType(Me.SimulationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Register_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimulationDataSet As simulation.simulationDataSet
    Friend WithEvents Register_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Register_tblTableAdapter As simulation.simulationDataSetTableAdapters.register_tblTableAdapter
    Friend WithEvents TableAdapterManager As simulation.simulationDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Reg_dateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Idy_numberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Full_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenderComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
