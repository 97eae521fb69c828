Namespace TaldaTix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSQLinfo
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtKul = New System.Windows.Forms.TextBox()
        Me.TxtSif = New System.Windows.Forms.TextBox()
        Me.TxtSunucu = New System.Windows.Forms.TextBox()
        Me.TxtVT = New System.Windows.Forms.TextBox()
        Me.BtKaydet = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kullanıcı Adı"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(66, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Şifre"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "SQL Sunucu"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Veritabanı Adı"
        '
        'TxtKul
        '
        Me.TxtKul.Location = New System.Drawing.Point(116, 9)
        Me.TxtKul.Name = "TxtKul"
        Me.TxtKul.Size = New System.Drawing.Size(178, 20)
        Me.TxtKul.TabIndex = 4
        '
        'TxtSif
        '
        Me.TxtSif.Location = New System.Drawing.Point(116, 34)
        Me.TxtSif.Name = "TxtSif"
        Me.TxtSif.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtSif.Size = New System.Drawing.Size(178, 20)
        Me.TxtSif.TabIndex = 5
        '
        'TxtSunucu
        '
        Me.TxtSunucu.Location = New System.Drawing.Point(116, 59)
        Me.TxtSunucu.Name = "TxtSunucu"
        Me.TxtSunucu.Size = New System.Drawing.Size(178, 20)
        Me.TxtSunucu.TabIndex = 6
        '
        'TxtVT
        '
        Me.TxtVT.Location = New System.Drawing.Point(116, 84)
        Me.TxtVT.Name = "TxtVT"
        Me.TxtVT.Size = New System.Drawing.Size(178, 20)
        Me.TxtVT.TabIndex = 7
        '
        'BtKaydet
        '
        Me.BtKaydet.Location = New System.Drawing.Point(309, 72)
        Me.BtKaydet.Name = "BtKaydet"
        Me.BtKaydet.Size = New System.Drawing.Size(67, 35)
        Me.BtKaydet.TabIndex = 8
        Me.BtKaydet.Text = "TAMAM"
        Me.BtKaydet.UseVisualStyleBackColor = True
        '
        'FrmSQLinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 119)
        Me.Controls.Add(Me.BtKaydet)
        Me.Controls.Add(Me.TxtVT)
        Me.Controls.Add(Me.TxtSunucu)
        Me.Controls.Add(Me.TxtSif)
        Me.Controls.Add(Me.TxtKul)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSQLinfo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SQL Bilgileri"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtKul As TextBox
    Friend WithEvents TxtSif As TextBox
    Friend WithEvents TxtSunucu As TextBox
    Friend WithEvents TxtVT As TextBox
    Friend WithEvents BtKaydet As Button
End Class
End Namespace
