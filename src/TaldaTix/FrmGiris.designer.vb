Namespace TaldaTix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGiris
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGiris))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtLKul = New System.Windows.Forms.TextBox()
        Me.TxtLSifre = New System.Windows.Forms.TextBox()
        Me.BtGiris = New System.Windows.Forms.Button()
        Me.gbLogin = New System.Windows.Forms.GroupBox()
        Me.LlbSQLBilgileri = New System.Windows.Forms.LinkLabel()
        Me.CbXMLKullan = New System.Windows.Forms.CheckBox()
        Me.CbOtoLogin = New System.Windows.Forms.CheckBox()
        Me.gbLORegister = New System.Windows.Forms.GroupBox()
        Me.LlbLOyol = New System.Windows.Forms.LinkLabel()
        Me.BtEvet = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DosyaAc = New System.Windows.Forms.OpenFileDialog()
        Me.lbDurum = New System.Windows.Forms.Label()
        Me.gbLogin.SuspendLayout()
        Me.gbLORegister.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kullanıcı Adı"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Şifre :"
        '
        'TxtLKul
        '
        Me.TxtLKul.Location = New System.Drawing.Point(94, 19)
        Me.TxtLKul.MaxLength = 20
        Me.TxtLKul.Name = "TxtLKul"
        Me.TxtLKul.Size = New System.Drawing.Size(100, 20)
        Me.TxtLKul.TabIndex = 3
        '
        'TxtLSifre
        '
        Me.TxtLSifre.Location = New System.Drawing.Point(94, 49)
        Me.TxtLSifre.MaxLength = 30
        Me.TxtLSifre.Name = "TxtLSifre"
        Me.TxtLSifre.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtLSifre.Size = New System.Drawing.Size(100, 20)
        Me.TxtLSifre.TabIndex = 4
        '
        'BtGiris
        '
        Me.BtGiris.Location = New System.Drawing.Point(170, 109)
        Me.BtGiris.Name = "BtGiris"
        Me.BtGiris.Size = New System.Drawing.Size(88, 23)
        Me.BtGiris.TabIndex = 5
        Me.BtGiris.Text = "Giriş Yap"
        Me.BtGiris.UseVisualStyleBackColor = True
        '
        'gbLogin
        '
        Me.gbLogin.Controls.Add(Me.LlbSQLBilgileri)
        Me.gbLogin.Controls.Add(Me.CbXMLKullan)
        Me.gbLogin.Controls.Add(Me.CbOtoLogin)
        Me.gbLogin.Controls.Add(Me.TxtLKul)
        Me.gbLogin.Controls.Add(Me.Label1)
        Me.gbLogin.Controls.Add(Me.BtGiris)
        Me.gbLogin.Controls.Add(Me.Label2)
        Me.gbLogin.Controls.Add(Me.TxtLSifre)
        Me.gbLogin.Location = New System.Drawing.Point(80, 31)
        Me.gbLogin.Name = "gbLogin"
        Me.gbLogin.Size = New System.Drawing.Size(276, 171)
        Me.gbLogin.TabIndex = 7
        Me.gbLogin.TabStop = False
        '
        'LlbSQLBilgileri
        '
        Me.LlbSQLBilgileri.AutoSize = True
        Me.LlbSQLBilgileri.Location = New System.Drawing.Point(32, 147)
        Me.LlbSQLBilgileri.Name = "LlbSQLBilgileri"
        Me.LlbSQLBilgileri.Size = New System.Drawing.Size(63, 13)
        Me.LlbSQLBilgileri.TabIndex = 14
        Me.LlbSQLBilgileri.TabStop = True
        Me.LlbSQLBilgileri.Text = "SQL Bilgileri"
        Me.LlbSQLBilgileri.Visible = False
        '
        'CbXMLKullan
        '
        Me.CbXMLKullan.AutoSize = True
        Me.CbXMLKullan.Location = New System.Drawing.Point(32, 103)
        Me.CbXMLKullan.Name = "CbXMLKullan"
        Me.CbXMLKullan.Size = New System.Drawing.Size(118, 17)
        Me.CbXMLKullan.TabIndex = 13
        Me.CbXMLKullan.Text = "SQL  Kullanılsın mı ?"
        Me.CbXMLKullan.UseVisualStyleBackColor = True
        '
        'CbOtoLogin
        '
        Me.CbOtoLogin.AutoSize = True
        Me.CbOtoLogin.Location = New System.Drawing.Point(32, 123)
        Me.CbOtoLogin.Name = "CbOtoLogin"
        Me.CbOtoLogin.Size = New System.Drawing.Size(91, 17)
        Me.CbOtoLogin.TabIndex = 6
        Me.CbOtoLogin.Text = "Otomatik Giriş"
        Me.CbOtoLogin.UseVisualStyleBackColor = True
        '
        'gbLORegister
        '
        Me.gbLORegister.Controls.Add(Me.LlbLOyol)
        Me.gbLORegister.Controls.Add(Me.BtEvet)
        Me.gbLORegister.Controls.Add(Me.Label4)
        Me.gbLORegister.Location = New System.Drawing.Point(22, 207)
        Me.gbLORegister.Name = "gbLORegister"
        Me.gbLORegister.Size = New System.Drawing.Size(389, 77)
        Me.gbLORegister.TabIndex = 8
        Me.gbLORegister.TabStop = False
        Me.gbLORegister.Visible = False
        '
        'LlbLOyol
        '
        Me.LlbLOyol.AutoSize = True
        Me.LlbLOyol.Location = New System.Drawing.Point(12, 50)
        Me.LlbLOyol.Name = "LlbLOyol"
        Me.LlbLOyol.Size = New System.Drawing.Size(59, 13)
        Me.LlbLOyol.TabIndex = 2
        Me.LlbLOyol.TabStop = True
        Me.LlbLOyol.Text = "A4 Kayıt Yer"
        '
        'BtEvet
        '
        Me.BtEvet.Location = New System.Drawing.Point(285, 28)
        Me.BtEvet.Name = "BtEvet"
        Me.BtEvet.Size = New System.Drawing.Size(84, 32)
        Me.BtEvet.TabIndex = 1
        Me.BtEvet.Text = "Çalıştır ve Kaydet"
        Me.BtEvet.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 26)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "SQL server da create-alter procedure işlemi varmı. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Var ise u prosedür işlemini yapınız."
        '
        'DosyaAc
        '
        Me.DosyaAc.FileName = "logo.exe"
        Me.DosyaAc.ReadOnlyChecked = True
        '
        'lbDurum
        '
        Me.lbDurum.AutoSize = True
        Me.lbDurum.Location = New System.Drawing.Point(171, 15)
        Me.lbDurum.Name = "lbDurum"
        Me.lbDurum.Size = New System.Drawing.Size(16, 13)
        Me.lbDurum.TabIndex = 10
        Me.lbDurum.Text = "..."
        '
        'FrmGiris
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 265)
        Me.Controls.Add(Me.lbDurum)
        Me.Controls.Add(Me.gbLORegister)
        Me.Controls.Add(Me.gbLogin)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGiris"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Masraf To Logo Giriş"
        Me.gbLogin.ResumeLayout(False)
        Me.gbLogin.PerformLayout()
        Me.gbLORegister.ResumeLayout(False)
        Me.gbLORegister.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtLKul As System.Windows.Forms.TextBox
    Friend WithEvents TxtLSifre As System.Windows.Forms.TextBox
    Friend WithEvents BtGiris As System.Windows.Forms.Button
    Friend WithEvents gbLogin As System.Windows.Forms.GroupBox
    Friend WithEvents gbLORegister As System.Windows.Forms.GroupBox
    Friend WithEvents LlbLOyol As System.Windows.Forms.LinkLabel
    Friend WithEvents BtEvet As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DosyaAc As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CbOtoLogin As System.Windows.Forms.CheckBox
    Friend WithEvents lbDurum As System.Windows.Forms.Label
    Friend WithEvents CbXMLKullan As System.Windows.Forms.CheckBox
    Friend WithEvents LlbSQLBilgileri As System.Windows.Forms.LinkLabel
End Class
End Namespace
