<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.檔案FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新增NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.開啟OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.儲存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.另存新檔AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.列印PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.預覽列印VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.結束XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.編輯EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.復原UToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取消復原RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.剪下TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.複製CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.貼上PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.全選AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.工具TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自訂CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.選項OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.說明HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.內容CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.索引IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.搜尋SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.關於AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(800, 419)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.檔案FToolStripMenuItem, Me.編輯EToolStripMenuItem, Me.工具TToolStripMenuItem, Me.說明HToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 31)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '檔案FToolStripMenuItem
        '
        Me.檔案FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新增NToolStripMenuItem, Me.開啟OToolStripMenuItem, Me.toolStripSeparator, Me.儲存SToolStripMenuItem, Me.另存新檔AToolStripMenuItem, Me.toolStripSeparator1, Me.列印PToolStripMenuItem, Me.預覽列印VToolStripMenuItem, Me.toolStripSeparator2, Me.結束XToolStripMenuItem})
        Me.檔案FToolStripMenuItem.Name = "檔案FToolStripMenuItem"
        Me.檔案FToolStripMenuItem.Size = New System.Drawing.Size(83, 27)
        Me.檔案FToolStripMenuItem.Text = "檔案(&F)"
        '
        '新增NToolStripMenuItem
        '
        Me.新增NToolStripMenuItem.Image = CType(resources.GetObject("新增NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新增NToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新增NToolStripMenuItem.Name = "新增NToolStripMenuItem"
        Me.新增NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新增NToolStripMenuItem.Size = New System.Drawing.Size(242, 34)
        Me.新增NToolStripMenuItem.Text = "新增(&N)"
        '
        '開啟OToolStripMenuItem
        '
        Me.開啟OToolStripMenuItem.Image = CType(resources.GetObject("開啟OToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開啟OToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開啟OToolStripMenuItem.Name = "開啟OToolStripMenuItem"
        Me.開啟OToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開啟OToolStripMenuItem.Size = New System.Drawing.Size(242, 34)
        Me.開啟OToolStripMenuItem.Text = "開啟(&O)"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(239, 6)
        '
        '儲存SToolStripMenuItem
        '
        Me.儲存SToolStripMenuItem.Image = CType(resources.GetObject("儲存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.儲存SToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.儲存SToolStripMenuItem.Name = "儲存SToolStripMenuItem"
        Me.儲存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.儲存SToolStripMenuItem.Size = New System.Drawing.Size(242, 34)
        Me.儲存SToolStripMenuItem.Text = "儲存(&S)"
        '
        '另存新檔AToolStripMenuItem
        '
        Me.另存新檔AToolStripMenuItem.Name = "另存新檔AToolStripMenuItem"
        Me.另存新檔AToolStripMenuItem.Size = New System.Drawing.Size(242, 34)
        Me.另存新檔AToolStripMenuItem.Text = "另存新檔(&A)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(239, 6)
        '
        '列印PToolStripMenuItem
        '
        Me.列印PToolStripMenuItem.Image = CType(resources.GetObject("列印PToolStripMenuItem.Image"), System.Drawing.Image)
        Me.列印PToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.列印PToolStripMenuItem.Name = "列印PToolStripMenuItem"
        Me.列印PToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.列印PToolStripMenuItem.Size = New System.Drawing.Size(242, 34)
        Me.列印PToolStripMenuItem.Text = "列印(&P)"
        '
        '預覽列印VToolStripMenuItem
        '
        Me.預覽列印VToolStripMenuItem.Image = CType(resources.GetObject("預覽列印VToolStripMenuItem.Image"), System.Drawing.Image)
        Me.預覽列印VToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.預覽列印VToolStripMenuItem.Name = "預覽列印VToolStripMenuItem"
        Me.預覽列印VToolStripMenuItem.Size = New System.Drawing.Size(242, 34)
        Me.預覽列印VToolStripMenuItem.Text = "預覽列印(&V)"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(239, 6)
        '
        '結束XToolStripMenuItem
        '
        Me.結束XToolStripMenuItem.Name = "結束XToolStripMenuItem"
        Me.結束XToolStripMenuItem.Size = New System.Drawing.Size(242, 34)
        Me.結束XToolStripMenuItem.Text = "結束(&X)"
        '
        '編輯EToolStripMenuItem
        '
        Me.編輯EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.復原UToolStripMenuItem, Me.取消復原RToolStripMenuItem, Me.toolStripSeparator3, Me.剪下TToolStripMenuItem, Me.複製CToolStripMenuItem, Me.貼上PToolStripMenuItem, Me.toolStripSeparator4, Me.全選AToolStripMenuItem})
        Me.編輯EToolStripMenuItem.Name = "編輯EToolStripMenuItem"
        Me.編輯EToolStripMenuItem.Size = New System.Drawing.Size(84, 27)
        Me.編輯EToolStripMenuItem.Text = "編輯(&E)"
        '
        '復原UToolStripMenuItem
        '
        Me.復原UToolStripMenuItem.Name = "復原UToolStripMenuItem"
        Me.復原UToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.復原UToolStripMenuItem.Size = New System.Drawing.Size(271, 34)
        Me.復原UToolStripMenuItem.Text = "復原(&U)"
        '
        '取消復原RToolStripMenuItem
        '
        Me.取消復原RToolStripMenuItem.Name = "取消復原RToolStripMenuItem"
        Me.取消復原RToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.取消復原RToolStripMenuItem.Size = New System.Drawing.Size(271, 34)
        Me.取消復原RToolStripMenuItem.Text = "取消復原(&R)"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(268, 6)
        '
        '剪下TToolStripMenuItem
        '
        Me.剪下TToolStripMenuItem.Image = CType(resources.GetObject("剪下TToolStripMenuItem.Image"), System.Drawing.Image)
        Me.剪下TToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.剪下TToolStripMenuItem.Name = "剪下TToolStripMenuItem"
        Me.剪下TToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.剪下TToolStripMenuItem.Size = New System.Drawing.Size(271, 34)
        Me.剪下TToolStripMenuItem.Text = "剪下(&T)"
        '
        '複製CToolStripMenuItem
        '
        Me.複製CToolStripMenuItem.Image = CType(resources.GetObject("複製CToolStripMenuItem.Image"), System.Drawing.Image)
        Me.複製CToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.複製CToolStripMenuItem.Name = "複製CToolStripMenuItem"
        Me.複製CToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.複製CToolStripMenuItem.Size = New System.Drawing.Size(271, 34)
        Me.複製CToolStripMenuItem.Text = "複製(&C)"
        '
        '貼上PToolStripMenuItem
        '
        Me.貼上PToolStripMenuItem.Image = CType(resources.GetObject("貼上PToolStripMenuItem.Image"), System.Drawing.Image)
        Me.貼上PToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.貼上PToolStripMenuItem.Name = "貼上PToolStripMenuItem"
        Me.貼上PToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.貼上PToolStripMenuItem.Size = New System.Drawing.Size(271, 34)
        Me.貼上PToolStripMenuItem.Text = "貼上(&P)"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(268, 6)
        '
        '全選AToolStripMenuItem
        '
        Me.全選AToolStripMenuItem.Name = "全選AToolStripMenuItem"
        Me.全選AToolStripMenuItem.Size = New System.Drawing.Size(271, 34)
        Me.全選AToolStripMenuItem.Text = "全選(&A)"
        '
        '工具TToolStripMenuItem
        '
        Me.工具TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.自訂CToolStripMenuItem, Me.選項OToolStripMenuItem})
        Me.工具TToolStripMenuItem.Name = "工具TToolStripMenuItem"
        Me.工具TToolStripMenuItem.Size = New System.Drawing.Size(84, 27)
        Me.工具TToolStripMenuItem.Text = "工具(&T)"
        '
        '自訂CToolStripMenuItem
        '
        Me.自訂CToolStripMenuItem.Name = "自訂CToolStripMenuItem"
        Me.自訂CToolStripMenuItem.Size = New System.Drawing.Size(173, 34)
        Me.自訂CToolStripMenuItem.Text = "自訂(&C)"
        '
        '選項OToolStripMenuItem
        '
        Me.選項OToolStripMenuItem.Name = "選項OToolStripMenuItem"
        Me.選項OToolStripMenuItem.Size = New System.Drawing.Size(173, 34)
        Me.選項OToolStripMenuItem.Text = "選項(&O)"
        '
        '說明HToolStripMenuItem
        '
        Me.說明HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.內容CToolStripMenuItem, Me.索引IToolStripMenuItem, Me.搜尋SToolStripMenuItem, Me.toolStripSeparator5, Me.關於AToolStripMenuItem})
        Me.說明HToolStripMenuItem.Name = "說明HToolStripMenuItem"
        Me.說明HToolStripMenuItem.Size = New System.Drawing.Size(88, 27)
        Me.說明HToolStripMenuItem.Text = "說明(&H)"
        '
        '內容CToolStripMenuItem
        '
        Me.內容CToolStripMenuItem.Name = "內容CToolStripMenuItem"
        Me.內容CToolStripMenuItem.Size = New System.Drawing.Size(182, 34)
        Me.內容CToolStripMenuItem.Text = "內容(&C)"
        '
        '索引IToolStripMenuItem
        '
        Me.索引IToolStripMenuItem.Name = "索引IToolStripMenuItem"
        Me.索引IToolStripMenuItem.Size = New System.Drawing.Size(182, 34)
        Me.索引IToolStripMenuItem.Text = "索引(&I)"
        '
        '搜尋SToolStripMenuItem
        '
        Me.搜尋SToolStripMenuItem.Name = "搜尋SToolStripMenuItem"
        Me.搜尋SToolStripMenuItem.Size = New System.Drawing.Size(182, 34)
        Me.搜尋SToolStripMenuItem.Text = "搜尋(&S)"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(179, 6)
        '
        '關於AToolStripMenuItem
        '
        Me.關於AToolStripMenuItem.Name = "關於AToolStripMenuItem"
        Me.關於AToolStripMenuItem.Size = New System.Drawing.Size(182, 34)
        Me.關於AToolStripMenuItem.Text = "關於(&A)..."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "圖片檔|*.png;*.jpg;*.jpeg"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "文字檔|*.txt"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 420)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 30)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(59, 23)
        Me.ToolStripStatusLabel1.Text = "Point:"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(25, 23)
        Me.ToolStripStatusLabel2.Text = "X:"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(25, 23)
        Me.ToolStripStatusLabel3.Text = "Y:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents 檔案FToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 新增NToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 開啟OToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator As ToolStripSeparator
    Friend WithEvents 儲存SToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 另存新檔AToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 列印PToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 預覽列印VToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As ToolStripSeparator
    Friend WithEvents 結束XToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 編輯EToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 復原UToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 取消復原RToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As ToolStripSeparator
    Friend WithEvents 剪下TToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 複製CToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 貼上PToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As ToolStripSeparator
    Friend WithEvents 全選AToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 工具TToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 自訂CToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 選項OToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 說明HToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 內容CToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 索引IToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 搜尋SToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As ToolStripSeparator
    Friend WithEvents 關於AToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
End Class
