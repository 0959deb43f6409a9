<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.mskTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblmascaraAtiva = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mskTextBox
        '
        Me.mskTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.mskTextBox.Font = New System.Drawing.Font("Trebuchet MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskTextBox.Location = New System.Drawing.Point(58, 69)
        Me.mskTextBox.Name = "mskTextBox"
        Me.mskTextBox.Size = New System.Drawing.Size(377, 45)
        Me.mskTextBox.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(58, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(377, 174)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opções de Máscaras definidas"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(112, 109)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(175, 30)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Data - com validação"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(187, 55)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(175, 30)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Formato dd/mm/aaaa"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 55)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(175, 30)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Moeda Local (R$)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(187, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(175, 30)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "CEP no formato 99999-999"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(175, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Hora no formato HH:MM"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblmascaraAtiva
        '
        Me.lblmascaraAtiva.Font = New System.Drawing.Font("Trebuchet MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmascaraAtiva.ForeColor = System.Drawing.Color.Red
        Me.lblmascaraAtiva.Location = New System.Drawing.Point(59, 23)
        Me.lblmascaraAtiva.Name = "lblmascaraAtiva"
        Me.lblmascaraAtiva.Size = New System.Drawing.Size(375, 46)
        Me.lblmascaraAtiva.TabIndex = 2
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 304)
        Me.Controls.Add(Me.lblmascaraAtiva)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.mskTextBox)
        Me.Name = "Form1"
        Me.Text = "Usando MaskedTextBox"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mskTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblmascaraAtiva As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
