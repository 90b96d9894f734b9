<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1h = New System.Windows.Forms.Button()
        Me.Buttong = New System.Windows.Forms.Button()
        Me.Buttond = New System.Windows.Forms.Button()
        Me.Buttonb = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1h
        '
        Me.Button1h.Location = New System.Drawing.Point(125, 52)
        Me.Button1h.Name = "Button1h"
        Me.Button1h.Size = New System.Drawing.Size(75, 23)
        Me.Button1h.TabIndex = 0
        Me.Button1h.Text = "Haut"
        Me.Button1h.UseVisualStyleBackColor = True
        '
        'Buttong
        '
        Me.Buttong.Location = New System.Drawing.Point(36, 115)
        Me.Buttong.Name = "Buttong"
        Me.Buttong.Size = New System.Drawing.Size(75, 23)
        Me.Buttong.TabIndex = 1
        Me.Buttong.Text = "Gauche"
        Me.Buttong.UseVisualStyleBackColor = True
        '
        'Buttond
        '
        Me.Buttond.Location = New System.Drawing.Point(211, 123)
        Me.Buttond.Name = "Buttond"
        Me.Buttond.Size = New System.Drawing.Size(75, 23)
        Me.Buttond.TabIndex = 2
        Me.Buttond.Text = "Droite"
        Me.Buttond.UseVisualStyleBackColor = True
        '
        'Buttonb
        '
        Me.Buttonb.Location = New System.Drawing.Point(131, 195)
        Me.Buttonb.Name = "Buttonb"
        Me.Buttonb.Size = New System.Drawing.Size(75, 23)
        Me.Buttonb.TabIndex = 3
        Me.Buttonb.Text = "Bas"
        Me.Buttonb.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 282)
        Me.Controls.Add(Me.Buttonb)
        Me.Controls.Add(Me.Buttond)
        Me.Controls.Add(Me.Buttong)
        Me.Controls.Add(Me.Button1h)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1h As System.Windows.Forms.Button
    Friend WithEvents Buttong As System.Windows.Forms.Button
    Friend WithEvents Buttond As System.Windows.Forms.Button
    Friend WithEvents Buttonb As System.Windows.Forms.Button

End Class
