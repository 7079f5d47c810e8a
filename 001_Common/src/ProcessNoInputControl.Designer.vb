<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcessNoInputControl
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PROCESSNO_7 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_6 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_5 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_4 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_3 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_2 = New System.Windows.Forms.TextBox()
        Me.PROCESSNO_1 = New System.Windows.Forms.TextBox()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PROCESSNO_7)
        Me.Panel3.Controls.Add(Me.PROCESSNO_6)
        Me.Panel3.Controls.Add(Me.PROCESSNO_5)
        Me.Panel3.Controls.Add(Me.PROCESSNO_4)
        Me.Panel3.Controls.Add(Me.PROCESSNO_3)
        Me.Panel3.Controls.Add(Me.PROCESSNO_2)
        Me.Panel3.Controls.Add(Me.PROCESSNO_1)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(177, 40)
        Me.Panel3.TabIndex = 29
        '
        'PROCESSNO_7
        '
        Me.PROCESSNO_7.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_7.Location = New System.Drawing.Point(150, 0)
        Me.PROCESSNO_7.MaxLength = 1
        Me.PROCESSNO_7.Multiline = True
        Me.PROCESSNO_7.Name = "PROCESSNO_7"
        Me.PROCESSNO_7.ShortcutsEnabled = False
        Me.PROCESSNO_7.Size = New System.Drawing.Size(25, 40)
        Me.PROCESSNO_7.TabIndex = 6
        Me.PROCESSNO_7.TabStop = False
        Me.PROCESSNO_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PROCESSNO_6
        '
        Me.PROCESSNO_6.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_6.Location = New System.Drawing.Point(125, 0)
        Me.PROCESSNO_6.MaxLength = 1
        Me.PROCESSNO_6.Multiline = True
        Me.PROCESSNO_6.Name = "PROCESSNO_6"
        Me.PROCESSNO_6.ShortcutsEnabled = False
        Me.PROCESSNO_6.Size = New System.Drawing.Size(25, 40)
        Me.PROCESSNO_6.TabIndex = 5
        Me.PROCESSNO_6.TabStop = False
        Me.PROCESSNO_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PROCESSNO_5
        '
        Me.PROCESSNO_5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_5.Location = New System.Drawing.Point(100, 0)
        Me.PROCESSNO_5.MaxLength = 1
        Me.PROCESSNO_5.Multiline = True
        Me.PROCESSNO_5.Name = "PROCESSNO_5"
        Me.PROCESSNO_5.ShortcutsEnabled = False
        Me.PROCESSNO_5.Size = New System.Drawing.Size(25, 40)
        Me.PROCESSNO_5.TabIndex = 4
        Me.PROCESSNO_5.TabStop = False
        Me.PROCESSNO_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PROCESSNO_4
        '
        Me.PROCESSNO_4.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_4.Location = New System.Drawing.Point(75, 0)
        Me.PROCESSNO_4.MaxLength = 1
        Me.PROCESSNO_4.Multiline = True
        Me.PROCESSNO_4.Name = "PROCESSNO_4"
        Me.PROCESSNO_4.ShortcutsEnabled = False
        Me.PROCESSNO_4.Size = New System.Drawing.Size(25, 40)
        Me.PROCESSNO_4.TabIndex = 3
        Me.PROCESSNO_4.TabStop = False
        Me.PROCESSNO_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PROCESSNO_3
        '
        Me.PROCESSNO_3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_3.Location = New System.Drawing.Point(50, 0)
        Me.PROCESSNO_3.MaxLength = 1
        Me.PROCESSNO_3.Multiline = True
        Me.PROCESSNO_3.Name = "PROCESSNO_3"
        Me.PROCESSNO_3.ShortcutsEnabled = False
        Me.PROCESSNO_3.Size = New System.Drawing.Size(25, 40)
        Me.PROCESSNO_3.TabIndex = 2
        Me.PROCESSNO_3.TabStop = False
        Me.PROCESSNO_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PROCESSNO_2
        '
        Me.PROCESSNO_2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_2.Location = New System.Drawing.Point(25, 0)
        Me.PROCESSNO_2.MaxLength = 1
        Me.PROCESSNO_2.Multiline = True
        Me.PROCESSNO_2.Name = "PROCESSNO_2"
        Me.PROCESSNO_2.ShortcutsEnabled = False
        Me.PROCESSNO_2.Size = New System.Drawing.Size(25, 40)
        Me.PROCESSNO_2.TabIndex = 1
        Me.PROCESSNO_2.TabStop = False
        Me.PROCESSNO_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PROCESSNO_1
        '
        Me.PROCESSNO_1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PROCESSNO_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PROCESSNO_1.Location = New System.Drawing.Point(0, 0)
        Me.PROCESSNO_1.MaxLength = 1
        Me.PROCESSNO_1.Multiline = True
        Me.PROCESSNO_1.Name = "PROCESSNO_1"
        Me.PROCESSNO_1.ShortcutsEnabled = False
        Me.PROCESSNO_1.Size = New System.Drawing.Size(25, 40)
        Me.PROCESSNO_1.TabIndex = 0
        Me.PROCESSNO_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProcessNoInputControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel3)
        Me.Name = "ProcessNoInputControl"
        Me.Size = New System.Drawing.Size(186, 47)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PROCESSNO_3 As System.Windows.Forms.TextBox
    Friend WithEvents PROCESSNO_2 As System.Windows.Forms.TextBox
    Friend WithEvents PROCESSNO_1 As System.Windows.Forms.TextBox
    Friend WithEvents PROCESSNO_6 As System.Windows.Forms.TextBox
    Friend WithEvents PROCESSNO_5 As System.Windows.Forms.TextBox
    Friend WithEvents PROCESSNO_4 As System.Windows.Forms.TextBox
    Friend WithEvents PROCESSNO_7 As System.Windows.Forms.TextBox
End Class
