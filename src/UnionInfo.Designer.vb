<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnionInfo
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UnionNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UnionAbrevTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ClubFullNameTextBox = New System.Windows.Forms.TextBox()
        Me.HiddenActivationKeyTextBox = New System.Windows.Forms.TextBox()
        Me.ActivateButton = New System.Windows.Forms.Button()
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter()
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Size = New System.Drawing.Size(103, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "UNION INFO"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SeaGreen
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(949, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Menu"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.UnionNameTextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.UnionAbrevTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox1.Location = New System.Drawing.Point(16, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 90)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Union Info"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Union Name"
        '
        'UnionNameTextBox
        '
        Me.UnionNameTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.UnionNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnionNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "UnionName", True))
        Me.UnionNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.UnionNameTextBox.Location = New System.Drawing.Point(106, 23)
        Me.UnionNameTextBox.Name = "UnionNameTextBox"
        Me.UnionNameTextBox.ReadOnly = True
        Me.UnionNameTextBox.Size = New System.Drawing.Size(354, 21)
        Me.UnionNameTextBox.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Abbreviation"
        '
        'UnionAbrevTextBox
        '
        Me.UnionAbrevTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.UnionAbrevTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnionAbrevTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UnionInfoBindingSource, "UnionAbrev", True))
        Me.UnionAbrevTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.UnionAbrevTextBox.Location = New System.Drawing.Point(106, 53)
        Me.UnionAbrevTextBox.Name = "UnionAbrevTextBox"
        Me.UnionAbrevTextBox.ReadOnly = True
        Me.UnionAbrevTextBox.Size = New System.Drawing.Size(100, 21)
        Me.UnionAbrevTextBox.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ClubFullNameTextBox)
        Me.GroupBox2.Controls.Add(Me.HiddenActivationKeyTextBox)
        Me.GroupBox2.Controls.Add(Me.ActivateButton)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox2.Location = New System.Drawing.Point(16, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 95)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Club Activation"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Club Full Name"
        '
        'ClubFullNameTextBox
        '
        Me.ClubFullNameTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.ClubFullNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClubFullNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.ClubFullNameTextBox.Location = New System.Drawing.Point(106, 23)
        Me.ClubFullNameTextBox.Name = "ClubFullNameTextBox"
        Me.ClubFullNameTextBox.ReadOnly = True
        Me.ClubFullNameTextBox.Size = New System.Drawing.Size(354, 21)
        Me.ClubFullNameTextBox.TabIndex = 1
        '
        'HiddenActivationKeyTextBox
        '
        Me.HiddenActivationKeyTextBox.Location = New System.Drawing.Point(250, 56)
        Me.HiddenActivationKeyTextBox.Name = "HiddenActivationKeyTextBox"
        Me.HiddenActivationKeyTextBox.Size = New System.Drawing.Size(210, 21)
        Me.HiddenActivationKeyTextBox.TabIndex = 3
        Me.HiddenActivationKeyTextBox.Visible = False
        '
        'ActivateButton
        '
        Me.ActivateButton.BackColor = System.Drawing.Color.SteelBlue
        Me.ActivateButton.ForeColor = System.Drawing.Color.White
        Me.ActivateButton.Location = New System.Drawing.Point(106, 55)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Size = New System.Drawing.Size(120, 28)
        Me.ActivateButton.TabIndex = 2
        Me.ActivateButton.Text = "Activate"
        Me.ActivateButton.UseVisualStyleBackColor = False
        '
        'UnionInfoBindingSource
        '
        Me.UnionInfoBindingSource.DataMember = "UnionInfo"
        Me.UnionInfoBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnionInfoTableAdapter
        '
        Me.UnionInfoTableAdapter.ClearBeforeFill = True
        '
        'ClubsTableAdapter
        '
        Me.ClubsTableAdapter.ClearBeforeFill = True
        '
        'UnionInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "UnionInfo"
        Me.Text = "UnionInfo"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UnionNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UnionAbrevTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ClubFullNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HiddenActivationKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActivateButton As System.Windows.Forms.Button
    Friend WithEvents UnionInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents UnionInfoTableAdapter As VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
    Friend WithEvents ClubsTableAdapter As VelriRel.DataSet1TableAdapters.ClubsTableAdapter
End Class
