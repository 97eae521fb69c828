Namespace TaldaTix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmListe))
        Me.DgvListe = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtARA = New System.Windows.Forms.Button()
        Me.TxtAra = New System.Windows.Forms.TextBox()
        Me.LbSorgu = New System.Windows.Forms.Label()
        Me.lbKaySay = New System.Windows.Forms.Label()
        CType(Me.DgvListe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgvListe
        '
        Me.DgvListe.AllowUserToAddRows = False
        Me.DgvListe.AllowUserToDeleteRows = False
        Me.DgvListe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DgvListe.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvListe.Location = New System.Drawing.Point(0, 46)
        Me.DgvListe.MultiSelect = False
        Me.DgvListe.Name = "DgvListe"
        Me.DgvListe.ReadOnly = True
        Me.DgvListe.RowHeadersWidth = 30
        Me.DgvListe.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvListe.Size = New System.Drawing.Size(565, 236)
        Me.DgvListe.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Location = New System.Drawing.Point(230, 288)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 27)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "SEÇ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BtARA
        '
        Me.BtARA.Location = New System.Drawing.Point(207, 9)
        Me.BtARA.Name = "BtARA"
        Me.BtARA.Size = New System.Drawing.Size(63, 26)
        Me.BtARA.TabIndex = 5
        Me.BtARA.Text = "ARA"
        Me.BtARA.UseVisualStyleBackColor = True
        '
        'TxtAra
        '
        Me.TxtAra.Location = New System.Drawing.Point(10, 12)
        Me.TxtAra.Name = "TxtAra"
        Me.TxtAra.Size = New System.Drawing.Size(191, 20)
        Me.TxtAra.TabIndex = 4
        '
        'LbSorgu
        '
        Me.LbSorgu.AutoSize = True
        Me.LbSorgu.Location = New System.Drawing.Point(300, 12)
        Me.LbSorgu.Name = "LbSorgu"
        Me.LbSorgu.Size = New System.Drawing.Size(43, 13)
        Me.LbSorgu.TabIndex = 6
        Me.LbSorgu.Text = "LbSorgu"
        Me.LbSorgu.Visible = False
        '
        'lbKaySay
        '
        Me.lbKaySay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbKaySay.Location = New System.Drawing.Point(480, 292)
        Me.lbKaySay.Name = "lbKaySay"
        Me.lbKaySay.Size = New System.Drawing.Size(82, 23)
        Me.lbKaySay.TabIndex = 7
        Me.lbKaySay.Text = "lbKaySay"
        Me.lbKaySay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmListe
        '
        Me.AcceptButton = Me.BtARA
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 321)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LbSorgu)
        Me.Controls.Add(Me.BtARA)
        Me.Controls.Add(Me.TxtAra)
        Me.Controls.Add(Me.DgvListe)
        Me.Controls.Add(Me.lbKaySay)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FrmListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SEÇ"
        CType(Me.DgvListe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DgvListe As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents BtARA As Button
    Friend WithEvents TxtAra As TextBox
    Friend WithEvents LbSorgu As Label
    Friend WithEvents lbKaySay As Label
End Class
End Namespace
