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
        Me.txtcodigo = New System.Windows.Forms.TextBox()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.cbxCodigos = New System.Windows.Forms.ComboBox()
        Me.btnGenerar = New System.Windows.Forms.Button()
        Me.lblcodigo = New System.Windows.Forms.Label()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtcodigo
        '
        Me.txtcodigo.Location = New System.Drawing.Point(58, 106)
        Me.txtcodigo.Name = "txtcodigo"
        Me.txtcodigo.Size = New System.Drawing.Size(172, 20)
        Me.txtcodigo.TabIndex = 0
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(60, 132)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(170, 20)
        Me.txtcode.TabIndex = 1
        '
        'cbxCodigos
        '
        Me.cbxCodigos.FormattingEnabled = True
        Me.cbxCodigos.Location = New System.Drawing.Point(60, 31)
        Me.cbxCodigos.Name = "cbxCodigos"
        Me.cbxCodigos.Size = New System.Drawing.Size(170, 21)
        Me.cbxCodigos.TabIndex = 2
        '
        'btnGenerar
        '
        Me.btnGenerar.Location = New System.Drawing.Point(156, 65)
        Me.btnGenerar.Name = "btnGenerar"
        Me.btnGenerar.Size = New System.Drawing.Size(73, 28)
        Me.btnGenerar.TabIndex = 3
        Me.btnGenerar.Text = "Button1"
        Me.btnGenerar.UseVisualStyleBackColor = True
        '
        'lblcodigo
        '
        Me.lblcodigo.AutoSize = True
        Me.lblcodigo.Location = New System.Drawing.Point(69, 170)
        Me.lblcodigo.Name = "lblcodigo"
        Me.lblcodigo.Size = New System.Drawing.Size(39, 13)
        Me.lblcodigo.TabIndex = 4
        Me.lblcodigo.Text = "Label1"
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.Location = New System.Drawing.Point(69, 224)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(39, 13)
        Me.lblCode.TabIndex = 5
        Me.lblCode.Text = "Label1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.lblcodigo)
        Me.Controls.Add(Me.btnGenerar)
        Me.Controls.Add(Me.cbxCodigos)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.txtcodigo)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtcodigo As System.Windows.Forms.TextBox
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents cbxCodigos As System.Windows.Forms.ComboBox
    Friend WithEvents btnGenerar As System.Windows.Forms.Button
    Friend WithEvents lblcodigo As System.Windows.Forms.Label
    Friend WithEvents lblCode As System.Windows.Forms.Label

End Class
