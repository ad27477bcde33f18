<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Program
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Program))
        Me.TC11dogrulama = New System.Windows.Forms.TextBox()
        Me.TC10dogrulama1 = New System.Windows.Forms.TextBox()
        Me.TC10dogrulama2 = New System.Windows.Forms.TextBox()
        Me.TC10dogrulama3 = New System.Windows.Forms.TextBox()
        Me.TC10dogrulama = New System.Windows.Forms.TextBox()
        Me.son = New System.Windows.Forms.Label()
        Me.TCKimlikNoText = New System.Windows.Forms.MaskedTextBox()
        Me.BilgiLabel = New System.Windows.Forms.Label()
        Me.TCKimlikNumarasıLabel = New System.Windows.Forms.Label()
        Me.Yapıştır = New System.Windows.Forms.Button()
        Me.Doğrula = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TC11dogrulama
        '
        Me.TC11dogrulama.Location = New System.Drawing.Point(12, 250)
        Me.TC11dogrulama.Name = "TC11dogrulama"
        Me.TC11dogrulama.Size = New System.Drawing.Size(20, 20)
        Me.TC11dogrulama.TabIndex = 4
        '
        'TC10dogrulama1
        '
        Me.TC10dogrulama1.Location = New System.Drawing.Point(12, 276)
        Me.TC10dogrulama1.Name = "TC10dogrulama1"
        Me.TC10dogrulama1.Size = New System.Drawing.Size(20, 20)
        Me.TC10dogrulama1.TabIndex = 16
        '
        'TC10dogrulama2
        '
        Me.TC10dogrulama2.Location = New System.Drawing.Point(12, 302)
        Me.TC10dogrulama2.Name = "TC10dogrulama2"
        Me.TC10dogrulama2.Size = New System.Drawing.Size(20, 20)
        Me.TC10dogrulama2.TabIndex = 17
        '
        'TC10dogrulama3
        '
        Me.TC10dogrulama3.Location = New System.Drawing.Point(12, 328)
        Me.TC10dogrulama3.Name = "TC10dogrulama3"
        Me.TC10dogrulama3.Size = New System.Drawing.Size(20, 20)
        Me.TC10dogrulama3.TabIndex = 19
        '
        'TC10dogrulama
        '
        Me.TC10dogrulama.Location = New System.Drawing.Point(12, 354)
        Me.TC10dogrulama.Name = "TC10dogrulama"
        Me.TC10dogrulama.Size = New System.Drawing.Size(20, 20)
        Me.TC10dogrulama.TabIndex = 20
        '
        'son
        '
        Me.son.AutoSize = True
        Me.son.Location = New System.Drawing.Point(491, 89)
        Me.son.Name = "son"
        Me.son.Size = New System.Drawing.Size(0, 13)
        Me.son.TabIndex = 21
        '
        'TCKimlikNoText
        '
        Me.TCKimlikNoText.Font = New System.Drawing.Font("Microsoft YaHei", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TCKimlikNoText.Location = New System.Drawing.Point(173, 9)
        Me.TCKimlikNoText.Name = "TCKimlikNoText"
        Me.TCKimlikNoText.Size = New System.Drawing.Size(135, 29)
        Me.TCKimlikNoText.TabIndex = 22
        Me.TCKimlikNoText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BilgiLabel
        '
        Me.BilgiLabel.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BilgiLabel.ForeColor = System.Drawing.SystemColors.Info
        Me.BilgiLabel.Location = New System.Drawing.Point(13, 41)
        Me.BilgiLabel.Name = "BilgiLabel"
        Me.BilgiLabel.Size = New System.Drawing.Size(404, 18)
        Me.BilgiLabel.TabIndex = 77
        Me.BilgiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TCKimlikNumarasıLabel
        '
        Me.TCKimlikNumarasıLabel.AutoSize = True
        Me.TCKimlikNumarasıLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TCKimlikNumarasıLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TCKimlikNumarasıLabel.Location = New System.Drawing.Point(12, 9)
        Me.TCKimlikNumarasıLabel.Name = "TCKimlikNumarasıLabel"
        Me.TCKimlikNumarasıLabel.Size = New System.Drawing.Size(155, 25)
        Me.TCKimlikNumarasıLabel.TabIndex = 78
        Me.TCKimlikNumarasıLabel.Text = "TC Kimlik No:"
        '
        'Yapıştır
        '
        Me.Yapıştır.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yapıştır.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Yapıştır.Location = New System.Drawing.Point(314, 9)
        Me.Yapıştır.Name = "Yapıştır"
        Me.Yapıştır.Size = New System.Drawing.Size(103, 29)
        Me.Yapıştır.TabIndex = 79
        Me.Yapıştır.Text = "Yapıştır"
        Me.Yapıştır.UseVisualStyleBackColor = True
        '
        'Doğrula
        '
        Me.Doğrula.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Doğrula.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Doğrula.Location = New System.Drawing.Point(173, 62)
        Me.Doğrula.Name = "Doğrula"
        Me.Doğrula.Size = New System.Drawing.Size(244, 29)
        Me.Doğrula.TabIndex = 80
        Me.Doğrula.Text = "Doğrula"
        Me.Doğrula.UseVisualStyleBackColor = True
        '
        'Program
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 109)
        Me.Controls.Add(Me.Doğrula)
        Me.Controls.Add(Me.Yapıştır)
        Me.Controls.Add(Me.TCKimlikNumarasıLabel)
        Me.Controls.Add(Me.BilgiLabel)
        Me.Controls.Add(Me.TCKimlikNoText)
        Me.Controls.Add(Me.son)
        Me.Controls.Add(Me.TC10dogrulama)
        Me.Controls.Add(Me.TC10dogrulama3)
        Me.Controls.Add(Me.TC10dogrulama2)
        Me.Controls.Add(Me.TC10dogrulama1)
        Me.Controls.Add(Me.TC11dogrulama)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Program"
        Me.Text = "TC Kimlik No Doğrulama"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TC11dogrulama As TextBox
    Friend WithEvents TC1 As TextBox
    Friend WithEvents TC2 As TextBox
    Friend WithEvents TC3 As TextBox
    Friend WithEvents TC4 As TextBox
    Friend WithEvents TC5 As TextBox
    Friend WithEvents TC6 As TextBox
    Friend WithEvents TC7 As TextBox
    Friend WithEvents TC8 As TextBox
    Friend WithEvents TC9 As TextBox
    Friend WithEvents TC10 As TextBox
    Friend WithEvents TC10dogrulama1 As TextBox
    Friend WithEvents TC10dogrulama2 As TextBox
    Friend WithEvents TC10dogrulama3 As TextBox
    Friend WithEvents TC10dogrulama As TextBox
    Friend WithEvents son As Label
    Friend WithEvents TCKimlikNoText As MaskedTextBox
    Friend WithEvents BilgiLabel As Label
    Friend WithEvents TCKimlikNumarasıLabel As Label
    Friend WithEvents Yapıştır As Button
    Friend WithEvents Doğrula As Button

End Class
