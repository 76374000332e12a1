<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Changer
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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
    Public WithEvents _Rack_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Rack_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Rack_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Rack_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Rack_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Rack_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Rack_0 As System.Windows.Forms.PictureBox

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me._Rack_6 = New System.Windows.Forms.PictureBox
        Me._Rack_5 = New System.Windows.Forms.PictureBox
        Me._Rack_4 = New System.Windows.Forms.PictureBox
        Me._Rack_3 = New System.Windows.Forms.PictureBox
        Me._Rack_2 = New System.Windows.Forms.PictureBox
        Me._Rack_1 = New System.Windows.Forms.PictureBox
        Me._Rack_0 = New System.Windows.Forms.PictureBox
        Me.Rack = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Command2 = New System.Windows.Forms.Button
        CType(Me._Rack_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Rack_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Rack_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Rack_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Rack_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Rack_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Rack_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Rack_6
        '
        Me._Rack_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rack.SetIndex(Me._Rack_6, CType(6, Short))
        Me._Rack_6.Location = New System.Drawing.Point(308, 40)
        Me._Rack_6.Name = "_Rack_6"
        Me._Rack_6.Size = New System.Drawing.Size(42, 43)
        Me._Rack_6.TabIndex = 1
        Me._Rack_6.TabStop = False
        '
        '_Rack_5
        '
        Me._Rack_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rack.SetIndex(Me._Rack_5, CType(5, Short))
        Me._Rack_5.Location = New System.Drawing.Point(263, 40)
        Me._Rack_5.Name = "_Rack_5"
        Me._Rack_5.Size = New System.Drawing.Size(42, 43)
        Me._Rack_5.TabIndex = 1
        Me._Rack_5.TabStop = False
        '
        '_Rack_4
        '
        Me._Rack_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rack.SetIndex(Me._Rack_4, CType(4, Short))
        Me._Rack_4.Location = New System.Drawing.Point(218, 40)
        Me._Rack_4.Name = "_Rack_4"
        Me._Rack_4.Size = New System.Drawing.Size(42, 43)
        Me._Rack_4.TabIndex = 1
        Me._Rack_4.TabStop = False
        '
        '_Rack_3
        '
        Me._Rack_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rack.SetIndex(Me._Rack_3, CType(3, Short))
        Me._Rack_3.Location = New System.Drawing.Point(173, 40)
        Me._Rack_3.Name = "_Rack_3"
        Me._Rack_3.Size = New System.Drawing.Size(42, 43)
        Me._Rack_3.TabIndex = 1
        Me._Rack_3.TabStop = False
        '
        '_Rack_2
        '
        Me._Rack_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rack.SetIndex(Me._Rack_2, CType(2, Short))
        Me._Rack_2.Location = New System.Drawing.Point(128, 40)
        Me._Rack_2.Name = "_Rack_2"
        Me._Rack_2.Size = New System.Drawing.Size(42, 43)
        Me._Rack_2.TabIndex = 1
        Me._Rack_2.TabStop = False
        '
        '_Rack_1
        '
        Me._Rack_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rack.SetIndex(Me._Rack_1, CType(1, Short))
        Me._Rack_1.Location = New System.Drawing.Point(83, 40)
        Me._Rack_1.Name = "_Rack_1"
        Me._Rack_1.Size = New System.Drawing.Size(42, 43)
        Me._Rack_1.TabIndex = 1
        Me._Rack_1.TabStop = False
        '
        '_Rack_0
        '
        Me._Rack_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rack.SetIndex(Me._Rack_0, CType(0, Short))
        Me._Rack_0.Location = New System.Drawing.Point(39, 40)
        Me._Rack_0.Name = "_Rack_0"
        Me._Rack_0.Size = New System.Drawing.Size(42, 43)
        Me._Rack_0.TabIndex = 2
        Me._Rack_0.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(36, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Changer le tirage complet"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(36, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(222, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Sélectionner la lettre à changer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(36, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ou"
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.Color.White
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(291, 166)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(94, 25)
        Me.Command2.TabIndex = 12
        Me.Command2.Text = "Annuler"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Changer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(462, 203)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._Rack_6)
        Me.Controls.Add(Me._Rack_5)
        Me.Controls.Add(Me._Rack_4)
        Me.Controls.Add(Me._Rack_3)
        Me.Controls.Add(Me._Rack_2)
        Me.Controls.Add(Me._Rack_1)
        Me.Controls.Add(Me._Rack_0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Changer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Changer 1 lettre ou changer le tirage complet"
        CType(Me._Rack_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Rack_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Rack_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Rack_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Rack_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Rack_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Rack_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Rack As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Command2 As System.Windows.Forms.Button
End Class
