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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtNomeArquivo = New System.Windows.Forms.TextBox()
        Me.lstDados = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(26, 57)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Ler XML"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtNomeArquivo
        '
        Me.txtNomeArquivo.Location = New System.Drawing.Point(26, 31)
        Me.txtNomeArquivo.Name = "txtNomeArquivo"
        Me.txtNomeArquivo.Size = New System.Drawing.Size(287, 20)
        Me.txtNomeArquivo.TabIndex = 1
        Me.txtNomeArquivo.Text = "c:\XML\Alunos.xml"
        '
        'lstDados
        '
        Me.lstDados.FormattingEnabled = True
        Me.lstDados.Location = New System.Drawing.Point(26, 87)
        Me.lstDados.Name = "lstDados"
        Me.lstDados.Size = New System.Drawing.Size(287, 238)
        Me.lstDados.TabIndex = 2
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(359, 345)
        Me.Controls.Add(Me.lstDados)
        Me.Controls.Add(Me.txtNomeArquivo)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form2"
        Me.Text = "Ler XML"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtNomeArquivo As System.Windows.Forms.TextBox
    Friend WithEvents lstDados As System.Windows.Forms.ListBox
End Class
