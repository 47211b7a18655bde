<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu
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
        Me.MembersButton = New System.Windows.Forms.Button()
        Me.RaceEvaluationButton = New System.Windows.Forms.Button()
        Me.RaceResultsButton = New System.Windows.Forms.Button()
        Me.PointsLogButton = New System.Windows.Forms.Button()
        Me.PointsSystemButton = New System.Windows.Forms.Button()
        Me.UnionInfoButton = New System.Windows.Forms.Button()
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(256, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(500, 40)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "MENU"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MembersButton
        '
        Me.MembersButton.BackColor = System.Drawing.Color.SeaGreen
        Me.MembersButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MembersButton.ForeColor = System.Drawing.Color.White
        Me.MembersButton.Location = New System.Drawing.Point(381, 150)
        Me.MembersButton.Name = "MembersButton"
        Me.MembersButton.Size = New System.Drawing.Size(250, 44)
        Me.MembersButton.TabIndex = 0
        Me.MembersButton.Text = "Members"
        Me.MembersButton.UseVisualStyleBackColor = False
        '
        'RaceEvaluationButton
        '
        Me.RaceEvaluationButton.BackColor = System.Drawing.Color.SeaGreen
        Me.RaceEvaluationButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RaceEvaluationButton.ForeColor = System.Drawing.Color.White
        Me.RaceEvaluationButton.Location = New System.Drawing.Point(381, 210)
        Me.RaceEvaluationButton.Name = "RaceEvaluationButton"
        Me.RaceEvaluationButton.Size = New System.Drawing.Size(250, 44)
        Me.RaceEvaluationButton.TabIndex = 1
        Me.RaceEvaluationButton.Text = "Race Evaluation"
        Me.RaceEvaluationButton.UseVisualStyleBackColor = False
        '
        'RaceResultsButton
        '
        Me.RaceResultsButton.BackColor = System.Drawing.Color.SeaGreen
        Me.RaceResultsButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RaceResultsButton.ForeColor = System.Drawing.Color.White
        Me.RaceResultsButton.Location = New System.Drawing.Point(381, 270)
        Me.RaceResultsButton.Name = "RaceResultsButton"
        Me.RaceResultsButton.Size = New System.Drawing.Size(250, 44)
        Me.RaceResultsButton.TabIndex = 2
        Me.RaceResultsButton.Text = "Race Results"
        Me.RaceResultsButton.UseVisualStyleBackColor = False
        '
        'PointsLogButton
        '
        Me.PointsLogButton.BackColor = System.Drawing.Color.SeaGreen
        Me.PointsLogButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsLogButton.ForeColor = System.Drawing.Color.White
        Me.PointsLogButton.Location = New System.Drawing.Point(381, 330)
        Me.PointsLogButton.Name = "PointsLogButton"
        Me.PointsLogButton.Size = New System.Drawing.Size(250, 44)
        Me.PointsLogButton.TabIndex = 3
        Me.PointsLogButton.Text = "Points Log"
        Me.PointsLogButton.UseVisualStyleBackColor = False
        '
        'PointsSystemButton
        '
        Me.PointsSystemButton.BackColor = System.Drawing.Color.SeaGreen
        Me.PointsSystemButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsSystemButton.ForeColor = System.Drawing.Color.White
        Me.PointsSystemButton.Location = New System.Drawing.Point(381, 390)
        Me.PointsSystemButton.Name = "PointsSystemButton"
        Me.PointsSystemButton.Size = New System.Drawing.Size(250, 44)
        Me.PointsSystemButton.TabIndex = 4
        Me.PointsSystemButton.Text = "Points System"
        Me.PointsSystemButton.UseVisualStyleBackColor = False
        '
        'UnionInfoButton
        '
        Me.UnionInfoButton.BackColor = System.Drawing.Color.SeaGreen
        Me.UnionInfoButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnionInfoButton.ForeColor = System.Drawing.Color.White
        Me.UnionInfoButton.Location = New System.Drawing.Point(381, 450)
        Me.UnionInfoButton.Name = "UnionInfoButton"
        Me.UnionInfoButton.Size = New System.Drawing.Size(250, 44)
        Me.UnionInfoButton.TabIndex = 5
        Me.UnionInfoButton.Text = "Union Info"
        Me.UnionInfoButton.UseVisualStyleBackColor = False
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
        'Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.UnionInfoButton)
        Me.Controls.Add(Me.PointsSystemButton)
        Me.Controls.Add(Me.PointsLogButton)
        Me.Controls.Add(Me.RaceResultsButton)
        Me.Controls.Add(Me.RaceEvaluationButton)
        Me.Controls.Add(Me.MembersButton)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Menu"
        Me.Text = "Menu"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MembersButton As System.Windows.Forms.Button
    Friend WithEvents RaceEvaluationButton As System.Windows.Forms.Button
    Friend WithEvents RaceResultsButton As System.Windows.Forms.Button
    Friend WithEvents PointsLogButton As System.Windows.Forms.Button
    Friend WithEvents PointsSystemButton As System.Windows.Forms.Button
    Friend WithEvents UnionInfoButton As System.Windows.Forms.Button
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents UnionInfoTableAdapter As VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
End Class
