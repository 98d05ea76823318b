<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class level2
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BtnJwb4 = New LearningJowo.BtnJwb()
        Me.BtnJwb3 = New LearningJowo.BtnJwb()
        Me.BtnJwb2 = New LearningJowo.BtnJwb()
        Me.BtnJwb1 = New LearningJowo.BtnJwb()
        Me.BtnSoal4 = New LearningJowo.BtnSoal()
        Me.BtnSoal3 = New LearningJowo.BtnSoal()
        Me.BtnSoal2 = New LearningJowo.BtnSoal()
        Me.BtnSoal1 = New LearningJowo.BtnSoal()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(98, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 52)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Lock"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(98, 67)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 51)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Refresh"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BtnJwb4
        '
        Me.BtnJwb4.label = Nothing
        Me.BtnJwb4.Location = New System.Drawing.Point(197, 177)
        Me.BtnJwb4.Name = "BtnJwb4"
        Me.BtnJwb4.Size = New System.Drawing.Size(90, 57)
        Me.BtnJwb4.status = False
        Me.BtnJwb4.statusColor = False
        Me.BtnJwb4.TabIndex = 7
        Me.BtnJwb4.value = Nothing
        '
        'BtnJwb3
        '
        Me.BtnJwb3.label = Nothing
        Me.BtnJwb3.Location = New System.Drawing.Point(197, 119)
        Me.BtnJwb3.Name = "BtnJwb3"
        Me.BtnJwb3.Size = New System.Drawing.Size(90, 57)
        Me.BtnJwb3.status = False
        Me.BtnJwb3.statusColor = False
        Me.BtnJwb3.TabIndex = 6
        Me.BtnJwb3.value = Nothing
        '
        'BtnJwb2
        '
        Me.BtnJwb2.label = Nothing
        Me.BtnJwb2.Location = New System.Drawing.Point(197, 61)
        Me.BtnJwb2.Name = "BtnJwb2"
        Me.BtnJwb2.Size = New System.Drawing.Size(90, 57)
        Me.BtnJwb2.status = False
        Me.BtnJwb2.statusColor = False
        Me.BtnJwb2.TabIndex = 5
        Me.BtnJwb2.value = Nothing
        '
        'BtnJwb1
        '
        Me.BtnJwb1.label = Nothing
        Me.BtnJwb1.Location = New System.Drawing.Point(196, 3)
        Me.BtnJwb1.Name = "BtnJwb1"
        Me.BtnJwb1.Size = New System.Drawing.Size(90, 57)
        Me.BtnJwb1.status = False
        Me.BtnJwb1.statusColor = False
        Me.BtnJwb1.TabIndex = 4
        Me.BtnJwb1.value = Nothing
        '
        'BtnSoal4
        '
        Me.BtnSoal4.color = Nothing
        Me.BtnSoal4.jawab = Nothing
        Me.BtnSoal4.Location = New System.Drawing.Point(3, 182)
        Me.BtnSoal4.Name = "BtnSoal4"
        Me.BtnSoal4.Size = New System.Drawing.Size(89, 52)
        Me.BtnSoal4.status = False
        Me.BtnSoal4.statusColor = False
        Me.BtnSoal4.TabIndex = 3
        Me.BtnSoal4.value = Nothing
        '
        'BtnSoal3
        '
        Me.BtnSoal3.color = Nothing
        Me.BtnSoal3.jawab = Nothing
        Me.BtnSoal3.Location = New System.Drawing.Point(3, 124)
        Me.BtnSoal3.Name = "BtnSoal3"
        Me.BtnSoal3.Size = New System.Drawing.Size(89, 52)
        Me.BtnSoal3.status = False
        Me.BtnSoal3.statusColor = False
        Me.BtnSoal3.TabIndex = 2
        Me.BtnSoal3.value = Nothing
        '
        'BtnSoal2
        '
        Me.BtnSoal2.color = Nothing
        Me.BtnSoal2.jawab = Nothing
        Me.BtnSoal2.Location = New System.Drawing.Point(3, 66)
        Me.BtnSoal2.Name = "BtnSoal2"
        Me.BtnSoal2.Size = New System.Drawing.Size(89, 52)
        Me.BtnSoal2.status = False
        Me.BtnSoal2.statusColor = False
        Me.BtnSoal2.TabIndex = 1
        Me.BtnSoal2.value = Nothing
        '
        'BtnSoal1
        '
        Me.BtnSoal1.color = Nothing
        Me.BtnSoal1.jawab = Nothing
        Me.BtnSoal1.Location = New System.Drawing.Point(3, 8)
        Me.BtnSoal1.Name = "BtnSoal1"
        Me.BtnSoal1.Size = New System.Drawing.Size(89, 52)
        Me.BtnSoal1.status = False
        Me.BtnSoal1.statusColor = False
        Me.BtnSoal1.TabIndex = 0
        Me.BtnSoal1.value = Nothing
        '
        'level2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtnJwb4)
        Me.Controls.Add(Me.BtnJwb3)
        Me.Controls.Add(Me.BtnJwb2)
        Me.Controls.Add(Me.BtnJwb1)
        Me.Controls.Add(Me.BtnSoal4)
        Me.Controls.Add(Me.BtnSoal3)
        Me.Controls.Add(Me.BtnSoal2)
        Me.Controls.Add(Me.BtnSoal1)
        Me.Name = "level2"
        Me.Size = New System.Drawing.Size(290, 260)
        Me.ResumeLayout(False)

    End Sub

End Class
