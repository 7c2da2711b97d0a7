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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HammaddelerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SağmalDönemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KuruDönemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiğerYemlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KesifYemBilgileriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YemOlarakKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KısaBilgilerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HammaddelerToolStripMenuItem, Me.KesifYemBilgileriToolStripMenuItem, Me.YemOlarakKaydetToolStripMenuItem, Me.KısaBilgilerToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(584, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'HammaddelerToolStripMenuItem
        '
        Me.HammaddelerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SağmalDönemToolStripMenuItem, Me.BesiToolStripMenuItem, Me.KuruDönemToolStripMenuItem, Me.DiğerYemlerToolStripMenuItem})
        Me.HammaddelerToolStripMenuItem.Name = "HammaddelerToolStripMenuItem"
        Me.HammaddelerToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.HammaddelerToolStripMenuItem.Text = "Hammaddeler"
        '
        'SağmalDönemToolStripMenuItem
        '
        Me.SağmalDönemToolStripMenuItem.Name = "SağmalDönemToolStripMenuItem"
        Me.SağmalDönemToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.SağmalDönemToolStripMenuItem.Text = "Sağmal Dönem"
        '
        'BesiToolStripMenuItem
        '
        Me.BesiToolStripMenuItem.Name = "BesiToolStripMenuItem"
        Me.BesiToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.BesiToolStripMenuItem.Text = "Besi"
        '
        'KuruDönemToolStripMenuItem
        '
        Me.KuruDönemToolStripMenuItem.Name = "KuruDönemToolStripMenuItem"
        Me.KuruDönemToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.KuruDönemToolStripMenuItem.Text = "Kuru Dönem"
        '
        'DiğerYemlerToolStripMenuItem
        '
        Me.DiğerYemlerToolStripMenuItem.Name = "DiğerYemlerToolStripMenuItem"
        Me.DiğerYemlerToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.DiğerYemlerToolStripMenuItem.Text = "Diğer Yemler"
        '
        'KesifYemBilgileriToolStripMenuItem
        '
        Me.KesifYemBilgileriToolStripMenuItem.Name = "KesifYemBilgileriToolStripMenuItem"
        Me.KesifYemBilgileriToolStripMenuItem.Size = New System.Drawing.Size(116, 20)
        Me.KesifYemBilgileriToolStripMenuItem.Text = "Kesif Yem Bilgileri"
        '
        'YemOlarakKaydetToolStripMenuItem
        '
        Me.YemOlarakKaydetToolStripMenuItem.Name = "YemOlarakKaydetToolStripMenuItem"
        Me.YemOlarakKaydetToolStripMenuItem.Size = New System.Drawing.Size(117, 20)
        Me.YemOlarakKaydetToolStripMenuItem.Text = "Yem Olarak Kaydet"
        '
        'KısaBilgilerToolStripMenuItem
        '
        Me.KısaBilgilerToolStripMenuItem.Name = "KısaBilgilerToolStripMenuItem"
        Me.KısaBilgilerToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.KısaBilgilerToolStripMenuItem.Text = "Kısa Bilgiler"
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 36)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(170, 400)
        Me.DataGridView1.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.HeaderText = "Hammadde adı"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 150
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView2.Location = New System.Drawing.Point(194, 36)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(378, 400)
        Me.DataGridView2.TabIndex = 2
        '
        'Column2
        '
        Me.Column2.HeaderText = "Besin Maddesi"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.HeaderText = "En az"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 55
        '
        'Column4
        '
        Me.Column4.HeaderText = "En çok"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 55
        '
        'Column5
        '
        Me.Column5.Name = "Column5"
        Me.Column5.Visible = False
        '
        'Column6
        '
        Me.Column6.HeaderText = "Rasyon"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 55
        '
        'Column7
        '
        Me.Column7.HeaderText = "Alt"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 35
        '
        'Column8
        '
        Me.Column8.HeaderText = "Üst"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 35
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(194, 446)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Fiyat (100 Kg/TL) :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(298, 446)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(400, 446)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 13)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "R.S.D % :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(460, 446)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "0"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 471)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rasyon"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HammaddelerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SağmalDönemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KuruDönemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiğerYemlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KesifYemBilgileriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YemOlarakKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KısaBilgilerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
End Class
