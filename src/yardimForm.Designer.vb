<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yardimForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(yardimForm))
        Me.yardimRtb = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'yardimRtb
        '
        Me.yardimRtb.BackColor = System.Drawing.Color.White
        Me.yardimRtb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.yardimRtb.BulletIndent = 1
        Me.yardimRtb.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.yardimRtb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.yardimRtb.Location = New System.Drawing.Point(10, 10)
        Me.yardimRtb.Name = "yardimRtb"
        Me.yardimRtb.ReadOnly = True
        Me.yardimRtb.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.yardimRtb.ShortcutsEnabled = False
        Me.yardimRtb.Size = New System.Drawing.Size(390, 178)
        Me.yardimRtb.TabIndex = 0
        Me.yardimRtb.Text = resources.GetString("yardimRtb.Text")
        '
        'yardimForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(410, 200)
        Me.Controls.Add(Me.yardimRtb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "yardimForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yardım - Kişisel Klasör Konumu Değiştirici"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents yardimRtb As System.Windows.Forms.RichTextBox
End Class
