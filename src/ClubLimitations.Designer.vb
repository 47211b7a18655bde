<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClubLimitations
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ClubLimitsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ClubNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClubLimitsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.ClubLimitsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubLimitsTableAdapter()
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter()
        CType(Me.ClubLimitsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubLimitsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CLUB LIMITATIONS"
        '
        'ClubLimitsDataGridView
        '
        Me.ClubLimitsDataGridView.AllowUserToAddRows = False
        Me.ClubLimitsDataGridView.AllowUserToDeleteRows = False
        Me.ClubLimitsDataGridView.AutoGenerateColumns = False
        Me.ClubLimitsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClubNameDataGridViewTextBoxColumn, Me.LimitDataGridViewTextBoxColumn})
        Me.ClubLimitsDataGridView.DataSource = Me.ClubLimitsBindingSource
        Me.ClubLimitsDataGridView.Location = New System.Drawing.Point(12, 40)
        Me.ClubLimitsDataGridView.Name = "ClubLimitsDataGridView"
        Me.ClubLimitsDataGridView.RowHeadersVisible = False
        Me.ClubLimitsDataGridView.Size = New System.Drawing.Size(360, 340)
        Me.ClubLimitsDataGridView.TabIndex = 1
        '
        'ClubNameDataGridViewTextBoxColumn
        '
        Me.ClubNameDataGridViewTextBoxColumn.DataPropertyName = "ClubName"
        Me.ClubNameDataGridViewTextBoxColumn.HeaderText = "Club"
        Me.ClubNameDataGridViewTextBoxColumn.Name = "ClubNameDataGridViewTextBoxColumn"
        Me.ClubNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClubNameDataGridViewTextBoxColumn.Width = 250
        '
        'LimitDataGridViewTextBoxColumn
        '
        Me.LimitDataGridViewTextBoxColumn.DataPropertyName = "Limit"
        Me.LimitDataGridViewTextBoxColumn.HeaderText = "Limit"
        Me.LimitDataGridViewTextBoxColumn.Name = "LimitDataGridViewTextBoxColumn"
        Me.LimitDataGridViewTextBoxColumn.Width = 80
        '
        'ClubLimitsBindingSource
        '
        Me.ClubLimitsBindingSource.DataMember = "ClubLimits"
        Me.ClubLimitsBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.SteelBlue
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.Color.White
        Me.SaveButton.Location = New System.Drawing.Point(272, 390)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(100, 28)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'ClubLimitsTableAdapter
        '
        Me.ClubLimitsTableAdapter.ClearBeforeFill = True
        '
        'ClubsTableAdapter
        '
        Me.ClubsTableAdapter.ClearBeforeFill = True
        '
        'ClubLimitations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(384, 430)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ClubLimitsDataGridView)
        Me.Controls.Add(Me.SaveButton)
        Me.Name = "ClubLimitations"
        Me.Text = "Club Limitations"
        CType(Me.ClubLimitsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubLimitsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ClubLimitsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ClubNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubLimitsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ClubLimitsTableAdapter As VelriRel.DataSet1TableAdapters.ClubLimitsTableAdapter
    Friend WithEvents ClubsTableAdapter As VelriRel.DataSet1TableAdapters.ClubsTableAdapter
End Class
