Namespace TaldaTix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMasrafVeri
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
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
        Me.TxtVeriDetay = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TxtVeriDetay
        '
        Me.TxtVeriDetay.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TxtVeriDetay.Location = New System.Drawing.Point(12, 12)
        Me.TxtVeriDetay.Multiline = True
        Me.TxtVeriDetay.Name = "TxtVeriDetay"
        Me.TxtVeriDetay.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtVeriDetay.Size = New System.Drawing.Size(810, 468)
        Me.TxtVeriDetay.TabIndex = 0
        '
        'FrmMasrafVeri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 492)
        Me.Controls.Add(Me.TxtVeriDetay)
        Me.Name = "FrmMasrafVeri"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rapor Gönderilen Veri"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtVeriDetay As TextBox
End Class
End Namespace
