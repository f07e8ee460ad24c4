Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode1 As TreeNode = New TreeNode("Шта су прилози", 3, 3)
        TreeNode1.Tag = "pnlKorak1"
        Dim TreeNode2 As TreeNode = New TreeNode("Задатак 1", 4, 4)
        TreeNode2.Tag = "pnlKorak1Zadatak1"
        Dim TreeNode3 As TreeNode = New TreeNode("Прилози", 0, 0, New TreeNode() {TreeNode1, TreeNode2})
        Dim TreeNode4 As TreeNode = New TreeNode("Поређење прилога", 3, 3)
        TreeNode4.Tag = "pnlKorak3Slajd7"
        Dim TreeNode5 As TreeNode = New TreeNode("Задатак 5", 4, 4)
        TreeNode5.Tag = "pnlKorak3Zadatak5"
        Dim TreeNode6 As TreeNode = New TreeNode("Компарација", 1, 1, New TreeNode() {TreeNode4, TreeNode5})
        Dim TreeNode7 As TreeNode = New TreeNode("О количини", 3, 3)
        TreeNode7.Tag = "pnlKorak4"
        Dim TreeNode8 As TreeNode = New TreeNode("Задатак 7", 4, 4)
        TreeNode8.Tag = "pnlKorak4Zadatak7"
        Dim TreeNode9 As TreeNode = New TreeNode("Количина", 1, 1, New TreeNode() {TreeNode7, TreeNode8})
        Dim TreeNode10 As TreeNode = New TreeNode("Крај лекције", 3, 3)
        TreeNode10.Tag = "pnlKorak5"
        Dim TreeNode11 As TreeNode = New TreeNode("Крај", 1, 1, New TreeNode() {TreeNode10})
        Me.ImageList1 = New ImageList(Me.components)
        Me.Timer2 = New Timer(Me.components)
        Me.TreeView1 = New TreeView()
        Me.pnlKorak1 = New Panel()
        Me.RichTextBox1 = New RichTextBox()
        Me.RichTextBox4 = New RichTextBox()
        Me.Label1 = New Label()
        Me.pnlKorak1Zadatak1 = New Panel()
        Me.Label14 = New Label()
        Me.Label18 = New Label()
        Me.Label19 = New Label()
        Me.Label20 = New Label()
        Me.Label21 = New Label()
        Me.Label22 = New Label()
        Me.Label23 = New Label()
        Me.TextBox1 = New TextBox()
        Me.pnlKorak3Slajd7 = New Panel()
        Me.Label24 = New Label()
        Me.RichTextBox11 = New RichTextBox()
        Me.Label5 = New Label()
        Me.Label8 = New Label()
        Me.pnlKorak3Zadatak5 = New Panel()
        Me.Label25 = New Label()
        Me.Panel6 = New Panel()
        Me.RichTextBox14 = New RichTextBox()
        Me.Label26 = New Label()
        Me.Label28 = New Label()
        Me.Label29 = New Label()
        Me.pnlKorak4 = New Panel()
        Me.Label30 = New Label()
        Me.RichTextBox17 = New RichTextBox()
        Me.pnlKorak4Zadatak7 = New Panel()
        Me.Label76 = New Label()
        Me.RichTextBox18 = New RichTextBox()
        Me.pnlKorak5 = New Panel()
        Me.Label75 = New Label()
        Me.RichTextBox23 = New RichTextBox()
        Me.pnlBottom = New Panel()
        Me.picChart = New PictureBox()
        Me.Button2 = New Button()
        Me.Button6 = New Button()
        Me.pnlKorak1.SuspendLayout()
        Me.pnlKorak1Zadatak1.SuspendLayout()
        Me.pnlKorak3Slajd7.SuspendLayout()
        Me.pnlKorak3Zadatak5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pnlKorak4.SuspendLayout()
        Me.pnlKorak4Zadatak7.SuspendLayout()
        Me.pnlKorak5.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        CType(Me.picChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1: blank placeholder images; 0 to 2 mark the headings (CApp.ImageIndex), 3 a lesson
        'page, 4 a task and 5 the first page once the window is shown.
        '
        Me.ImageList1.ColorDepth = ColorDepth.Depth32Bit
        For i As Integer = 0 To 5
            Me.ImageList1.Images.Add(New Bitmap(16, 16))
        Next
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        'TreeView1
        Me.TreeView1.HideSelection = False
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New Point(12, 12)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Nodes.AddRange(New TreeNode() {TreeNode3, TreeNode6, TreeNode9, TreeNode11})
        Me.TreeView1.Size = New Size(230, 516)
        'pnlKorak1
        Me.pnlKorak1.BackColor = Color.Beige
        Me.pnlKorak1.Controls.Add(Me.Label1)
        Me.pnlKorak1.Controls.Add(Me.RichTextBox4)
        Me.pnlKorak1.Controls.Add(Me.RichTextBox1)
        Me.pnlKorak1.Location = New Point(254, 12)
        Me.pnlKorak1.Name = "pnlKorak1"
        Me.pnlKorak1.Size = New Size(734, 516)
        'RichTextBox1
        Me.RichTextBox1.BackColor = Color.Beige
        Me.RichTextBox1.BorderStyle = BorderStyle.None
        Me.RichTextBox1.Location = New Point(20, 20)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New Size(690, 90)
        Me.RichTextBox1.Text = "Прилози су непроменљиве речи. Они ближе одређују глагол, придев или други прилог и казују место, време, начин, узрок или количину."
        'RichTextBox4
        Me.RichTextBox4.BackColor = Color.Beige
        Me.RichTextBox4.BorderStyle = BorderStyle.None
        Me.RichTextBox4.Location = New Point(20, 120)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.Size = New Size(690, 110)
        Me.RichTextBox4.Text = "Прилог за место одговара на питање ГДЕ?, прилог за време на питање КАДА?, а прилог за начин на питање КАКО? Речи овде, тада и тако стоје уместо пуне одредбе, па се зову заменички прилози."
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = Cursors.Hand
        Me.Label1.Font = New Font("Microsoft Sans Serif", 12!, FontStyle.Underline)
        Me.Label1.ForeColor = Color.Blue
        Me.Label1.Location = New Point(20, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Придев или прилог?"
        'pnlKorak1Zadatak1
        Me.pnlKorak1Zadatak1.BackColor = Color.Beige
        Me.pnlKorak1Zadatak1.Controls.Add(Me.TextBox1)
        Me.pnlKorak1Zadatak1.Controls.Add(Me.Label23)
        Me.pnlKorak1Zadatak1.Controls.Add(Me.Label22)
        Me.pnlKorak1Zadatak1.Controls.Add(Me.Label21)
        Me.pnlKorak1Zadatak1.Controls.Add(Me.Label20)
        Me.pnlKorak1Zadatak1.Controls.Add(Me.Label19)
        Me.pnlKorak1Zadatak1.Controls.Add(Me.Label18)
        Me.pnlKorak1Zadatak1.Controls.Add(Me.Label14)
        Me.pnlKorak1Zadatak1.Location = New Point(254, 12)
        Me.pnlKorak1Zadatak1.Name = "pnlKorak1Zadatak1"
        Me.pnlKorak1Zadatak1.Size = New Size(734, 516)
        Me.pnlKorak1Zadatak1.Visible = False
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Cursor = Cursors.Hand
        Me.Label14.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular)
        Me.Label14.ForeColor = Color.Blue
        Me.Label14.Location = New Point(20, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Башта сљезове боје – о књизи на Википедији"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Cursor = Cursors.Hand
        Me.Label18.Location = New Point(20, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "јуче"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Cursor = Cursors.Hand
        Me.Label19.Location = New Point(110, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "кућа"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = Cursors.Hand
        Me.Label20.Location = New Point(200, 60)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "брзо"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Cursor = Cursors.Hand
        Me.Label21.Location = New Point(290, 60)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "весео"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = Cursors.Hand
        Me.Label22.Location = New Point(390, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "горе"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Cursor = Cursors.Hand
        Me.Label23.Location = New Point(480, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "читати"
        'TextBox1
        Me.TextBox1.BorderStyle = BorderStyle.None
        Me.TextBox1.Location = New Point(20, 110)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Size(300, 19)
        'pnlKorak3Slajd7
        Me.pnlKorak3Slajd7.BackColor = Color.Beige
        Me.pnlKorak3Slajd7.Controls.Add(Me.Label8)
        Me.pnlKorak3Slajd7.Controls.Add(Me.Label5)
        Me.pnlKorak3Slajd7.Controls.Add(Me.RichTextBox11)
        Me.pnlKorak3Slajd7.Controls.Add(Me.Label24)
        Me.pnlKorak3Slajd7.Location = New Point(254, 12)
        Me.pnlKorak3Slajd7.Name = "pnlKorak3Slajd7"
        Me.pnlKorak3Slajd7.Size = New Size(734, 516)
        Me.pnlKorak3Slajd7.Visible = False
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold)
        Me.Label24.Location = New Point(20, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Компарација прилога"
        'RichTextBox11
        Me.RichTextBox11.BackColor = Color.Beige
        Me.RichTextBox11.BorderStyle = BorderStyle.None
        Me.RichTextBox11.Location = New Point(20, 60)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.ReadOnly = True
        Me.RichTextBox11.Size = New Size(690, 90)
        Me.RichTextBox11.Text = "Неки прилози за начин могу се поредити, баш као придеви. Тада имају три облика: позитив, компаратив и суперлатив."
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = Cursors.Hand
        Me.Label5.Font = New Font("Microsoft Sans Serif", 12!, FontStyle.Underline)
        Me.Label5.ForeColor = Color.Blue
        Me.Label5.Location = New Point(20, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Примери компарације"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = Cursors.Hand
        Me.Label8.Font = New Font("Microsoft Sans Serif", 12!, FontStyle.Underline)
        Me.Label8.ForeColor = Color.Blue
        Me.Label8.Location = New Point(20, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Табеле компарације"
        'pnlKorak3Zadatak5
        Me.pnlKorak3Zadatak5.BackColor = Color.Beige
        Me.pnlKorak3Zadatak5.Controls.Add(Me.Label29)
        Me.pnlKorak3Zadatak5.Controls.Add(Me.Label28)
        Me.pnlKorak3Zadatak5.Controls.Add(Me.Panel6)
        Me.pnlKorak3Zadatak5.Controls.Add(Me.Label25)
        Me.pnlKorak3Zadatak5.Location = New Point(254, 12)
        Me.pnlKorak3Zadatak5.Name = "pnlKorak3Zadatak5"
        Me.pnlKorak3Zadatak5.Size = New Size(734, 516)
        Me.pnlKorak3Zadatak5.Visible = False
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold)
        Me.Label25.Location = New Point(20, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Задатак 5"
        'Panel6
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.RichTextBox14)
        Me.Panel6.Location = New Point(20, 60)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Size(690, 130)
        'RichTextBox14
        Me.RichTextBox14.BackColor = Color.Beige
        Me.RichTextBox14.BorderStyle = BorderStyle.None
        Me.RichTextBox14.Location = New Point(0, 0)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.ReadOnly = True
        Me.RichTextBox14.Size = New Size(690, 90)
        Me.RichTextBox14.Text = "Песник о коме ћеш читати радо је писао о природи. Кликни на реч испод која је прилог."
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Cursor = Cursors.Hand
        Me.Label26.ForeColor = Color.Blue
        Me.Label26.Location = New Point(0, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Војислав Илић – Википедија"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Cursor = Cursors.Hand
        Me.Label28.Location = New Point(20, 200)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "радо"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Cursor = Cursors.Hand
        Me.Label29.Location = New Point(120, 200)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "природа"
        'pnlKorak4
        Me.pnlKorak4.BackColor = Color.Beige
        Me.pnlKorak4.Controls.Add(Me.RichTextBox17)
        Me.pnlKorak4.Controls.Add(Me.Label30)
        Me.pnlKorak4.Location = New Point(254, 12)
        Me.pnlKorak4.Name = "pnlKorak4"
        Me.pnlKorak4.Size = New Size(734, 516)
        Me.pnlKorak4.Visible = False
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold)
        Me.Label30.Location = New Point(20, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Прилози за количину"
        'RichTextBox17
        Me.RichTextBox17.BackColor = Color.Beige
        Me.RichTextBox17.BorderStyle = BorderStyle.None
        Me.RichTextBox17.Location = New Point(20, 60)
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.ReadOnly = True
        Me.RichTextBox17.Size = New Size(690, 90)
        Me.RichTextBox17.Text = "Прилози за количину одговарају на питање КОЛИКО? То су, на пример, много, мало, доста и више."
        'pnlKorak4Zadatak7
        Me.pnlKorak4Zadatak7.BackColor = Color.Beige
        Me.pnlKorak4Zadatak7.Controls.Add(Me.RichTextBox18)
        Me.pnlKorak4Zadatak7.Controls.Add(Me.Label76)
        Me.pnlKorak4Zadatak7.Location = New Point(254, 12)
        Me.pnlKorak4Zadatak7.Name = "pnlKorak4Zadatak7"
        Me.pnlKorak4Zadatak7.Size = New Size(734, 516)
        Me.pnlKorak4Zadatak7.Visible = False
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold)
        Me.Label76.Location = New Point(20, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "Задатак 7"
        'RichTextBox18
        Me.RichTextBox18.BackColor = Color.Beige
        Me.RichTextBox18.BorderStyle = BorderStyle.None
        Me.RichTextBox18.Location = New Point(20, 60)
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.ReadOnly = True
        Me.RichTextBox18.Size = New Size(690, 90)
        Me.RichTextBox18.Text = "Смисли три реченице и у свакој употреби по један прилог: много, мало и доста."
        'pnlKorak5
        Me.pnlKorak5.BackColor = Color.Beige
        Me.pnlKorak5.Controls.Add(Me.RichTextBox23)
        Me.pnlKorak5.Controls.Add(Me.Label75)
        Me.pnlKorak5.Location = New Point(254, 12)
        Me.pnlKorak5.Name = "pnlKorak5"
        Me.pnlKorak5.Size = New Size(734, 516)
        Me.pnlKorak5.Visible = False
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold)
        Me.Label75.Location = New Point(20, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "Крај лекције"
        'RichTextBox23
        Me.RichTextBox23.BackColor = Color.Beige
        Me.RichTextBox23.BorderStyle = BorderStyle.None
        Me.RichTextBox23.Location = New Point(20, 60)
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.ReadOnly = True
        Me.RichTextBox23.Size = New Size(690, 90)
        Me.RichTextBox23.Text = "Научио си да су прилози непроменљиве речи. Лекцију можеш поновити кад пожелиш, кроз стабло са леве стране."
        'pnlBottom
        Me.pnlBottom.BackColor = Color.Tan
        Me.pnlBottom.Controls.Add(Me.Button6)
        Me.pnlBottom.Controls.Add(Me.Button2)
        Me.pnlBottom.Controls.Add(Me.picChart)
        Me.pnlBottom.Dock = DockStyle.Bottom
        Me.pnlBottom.Location = New Point(0, 540)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New Size(1000, 100)
        'picChart
        Me.picChart.Location = New Point(12, 5)
        Me.picChart.Name = "picChart"
        Me.picChart.Size = New Size(300, 90)
        'Button2
        Me.Button2.Location = New Point(860, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New Size(100, 40)
        Me.Button2.Text = "Даље"
        Me.Button2.UseVisualStyleBackColor = True
        'Button6
        Me.Button6.Location = New Point(860, 30)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New Size(100, 40)
        Me.Button6.Text = "Назад"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleMode = AutoScaleMode.None
        Me.ClientSize = New Size(1000, 640)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlKorak5)
        Me.Controls.Add(Me.pnlKorak4Zadatak7)
        Me.Controls.Add(Me.pnlKorak4)
        Me.Controls.Add(Me.pnlKorak3Zadatak5)
        Me.Controls.Add(Me.pnlKorak3Slajd7)
        Me.Controls.Add(Me.pnlKorak1Zadatak1)
        Me.Controls.Add(Me.pnlKorak1)
        Me.Controls.Add(Me.TreeView1)
        Me.Font = New Font("Microsoft Sans Serif", 12!, FontStyle.Regular)
        Me.Name = "frmMain"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Непроменљиве речи – прилози"
        Me.pnlKorak1.ResumeLayout(False)
        Me.pnlKorak1.PerformLayout()
        Me.pnlKorak1Zadatak1.ResumeLayout(False)
        Me.pnlKorak1Zadatak1.PerformLayout()
        Me.pnlKorak3Slajd7.ResumeLayout(False)
        Me.pnlKorak3Slajd7.PerformLayout()
        Me.pnlKorak3Zadatak5.ResumeLayout(False)
        Me.pnlKorak3Zadatak5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.pnlKorak4.ResumeLayout(False)
        Me.pnlKorak4.PerformLayout()
        Me.pnlKorak4Zadatak7.ResumeLayout(False)
        Me.pnlKorak4Zadatak7.PerformLayout()
        Me.pnlKorak5.ResumeLayout(False)
        Me.pnlKorak5.PerformLayout()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        CType(Me.picChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents pnlKorak1 As Panel
    Friend WithEvents Timer2 As Timer
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents pnlKorak3Slajd7 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents pnlKorak3Zadatak5 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents pnlKorak4 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox17 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents pnlKorak4Zadatak7 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox18 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox19 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox20 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents pnlKorak5 As System.Windows.Forms.Panel
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox23 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
End Class
