<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lnkDetail1 = New System.Windows.Forms.LinkLabel()
        Me.lnkSteel = New System.Windows.Forms.LinkLabel()
        Me.picSteel = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lnkDetail2 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lnkNejiri = New System.Windows.Forms.LinkLabel()
        Me.picNejiri = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lnkDetail3 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lnkKoshi = New System.Windows.Forms.LinkLabel()
        Me.picKoshi = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lnkDetail4 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lnkJiban = New System.Windows.Forms.LinkLabel()
        Me.picJiban = New System.Windows.Forms.PictureBox()
        Me.lnkClose = New System.Windows.Forms.LinkLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lnkDetail5 = New System.Windows.Forms.LinkLabel()
        Me.lnkKaidan = New System.Windows.Forms.LinkLabel()
        Me.picKaidan = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.picSteel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.picNejiri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.picKoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.picJiban, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.picKaidan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lnkDetail1)
        Me.Panel1.Controls.Add(Me.lnkSteel)
        Me.Panel1.Controls.Add(Me.picSteel)
        Me.Panel1.Location = New System.Drawing.Point(24, 64)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(456, 52)
        Me.Panel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(52, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "鉄骨の許容曲げ応力度と圧縮応力度を建築学会の規準により算出します"
        '
        'lnkDetail1
        '
        Me.lnkDetail1.AutoSize = True
        Me.lnkDetail1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDetail1.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkDetail1.Location = New System.Drawing.Point(416, 28)
        Me.lnkDetail1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkDetail1.Name = "lnkDetail1"
        Me.lnkDetail1.Size = New System.Drawing.Size(31, 15)
        Me.lnkDetail1.TabIndex = 1
        Me.lnkDetail1.TabStop = True
        Me.lnkDetail1.Tag = "1"
        Me.lnkDetail1.Text = "詳細"
        '
        'lnkSteel
        '
        Me.lnkSteel.AutoSize = True
        Me.lnkSteel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkSteel.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkSteel.Location = New System.Drawing.Point(52, 8)
        Me.lnkSteel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkSteel.Name = "lnkSteel"
        Me.lnkSteel.Size = New System.Drawing.Size(101, 15)
        Me.lnkSteel.TabIndex = 1
        Me.lnkSteel.TabStop = True
        Me.lnkSteel.Tag = "1"
        Me.lnkSteel.Text = "鉄骨の許容応力度"
        '
        'picSteel
        '
        Me.picSteel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSteel.Image = CType(resources.GetObject("picSteel.Image"), System.Drawing.Image)
        Me.picSteel.Location = New System.Drawing.Point(9, 10)
        Me.picSteel.Margin = New System.Windows.Forms.Padding(4)
        Me.picSteel.Name = "picSteel"
        Me.picSteel.Size = New System.Drawing.Size(32, 32)
        Me.picSteel.TabIndex = 0
        Me.picSteel.TabStop = False
        Me.picSteel.Tag = "1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lnkDetail2)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lnkNejiri)
        Me.Panel2.Controls.Add(Me.picNejiri)
        Me.Panel2.Location = New System.Drawing.Point(24, 120)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(456, 52)
        Me.Panel2.TabIndex = 3
        '
        'lnkDetail2
        '
        Me.lnkDetail2.AutoSize = True
        Me.lnkDetail2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDetail2.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkDetail2.Location = New System.Drawing.Point(412, 28)
        Me.lnkDetail2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkDetail2.Name = "lnkDetail2"
        Me.lnkDetail2.Size = New System.Drawing.Size(31, 15)
        Me.lnkDetail2.TabIndex = 3
        Me.lnkDetail2.TabStop = True
        Me.lnkDetail2.Tag = "2"
        Me.lnkDetail2.Text = "詳細"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(52, 28)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(353, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "建築学会の規準にある式により部材のねじりに対する補強筋を算出します"
        '
        'lnkNejiri
        '
        Me.lnkNejiri.AutoSize = True
        Me.lnkNejiri.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkNejiri.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkNejiri.Location = New System.Drawing.Point(52, 8)
        Me.lnkNejiri.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkNejiri.Name = "lnkNejiri"
        Me.lnkNejiri.Size = New System.Drawing.Size(107, 15)
        Me.lnkNejiri.TabIndex = 1
        Me.lnkNejiri.TabStop = True
        Me.lnkNejiri.Tag = "2"
        Me.lnkNejiri.Text = "RC部材のねじり補強"
        '
        'picNejiri
        '
        Me.picNejiri.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picNejiri.Image = CType(resources.GetObject("picNejiri.Image"), System.Drawing.Image)
        Me.picNejiri.Location = New System.Drawing.Point(9, 10)
        Me.picNejiri.Margin = New System.Windows.Forms.Padding(4)
        Me.picNejiri.Name = "picNejiri"
        Me.picNejiri.Size = New System.Drawing.Size(32, 32)
        Me.picNejiri.TabIndex = 0
        Me.picNejiri.TabStop = False
        Me.picNejiri.Tag = "2"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lnkDetail3)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.lnkKoshi)
        Me.Panel3.Controls.Add(Me.picKoshi)
        Me.Panel3.Location = New System.Drawing.Point(24, 176)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(456, 52)
        Me.Panel3.TabIndex = 4
        '
        'lnkDetail3
        '
        Me.lnkDetail3.AutoSize = True
        Me.lnkDetail3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDetail3.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkDetail3.Location = New System.Drawing.Point(304, 28)
        Me.lnkDetail3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkDetail3.Name = "lnkDetail3"
        Me.lnkDetail3.Size = New System.Drawing.Size(31, 15)
        Me.lnkDetail3.TabIndex = 3
        Me.lnkDetail3.TabStop = True
        Me.lnkDetail3.Tag = "3"
        Me.lnkDetail3.Text = "詳細"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(52, 28)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(246, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "変位法により平面格子梁の応力と変位を求めます"
        '
        'lnkKoshi
        '
        Me.lnkKoshi.AutoSize = True
        Me.lnkKoshi.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkKoshi.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkKoshi.Location = New System.Drawing.Point(52, 8)
        Me.lnkKoshi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkKoshi.Name = "lnkKoshi"
        Me.lnkKoshi.Size = New System.Drawing.Size(77, 15)
        Me.lnkKoshi.TabIndex = 1
        Me.lnkKoshi.TabStop = True
        Me.lnkKoshi.Tag = "3"
        Me.lnkKoshi.Text = "格子梁の応力"
        '
        'picKoshi
        '
        Me.picKoshi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKoshi.Image = CType(resources.GetObject("picKoshi.Image"), System.Drawing.Image)
        Me.picKoshi.Location = New System.Drawing.Point(9, 10)
        Me.picKoshi.Margin = New System.Windows.Forms.Padding(4)
        Me.picKoshi.Name = "picKoshi"
        Me.picKoshi.Size = New System.Drawing.Size(32, 32)
        Me.picKoshi.TabIndex = 0
        Me.picKoshi.TabStop = False
        Me.picKoshi.Tag = "3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lnkDetail4)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.lnkJiban)
        Me.Panel4.Controls.Add(Me.picJiban)
        Me.Panel4.Location = New System.Drawing.Point(24, 232)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(456, 52)
        Me.Panel4.TabIndex = 5
        '
        'lnkDetail4
        '
        Me.lnkDetail4.AutoSize = True
        Me.lnkDetail4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDetail4.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkDetail4.Location = New System.Drawing.Point(340, 28)
        Me.lnkDetail4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkDetail4.Name = "lnkDetail4"
        Me.lnkDetail4.Size = New System.Drawing.Size(31, 15)
        Me.lnkDetail4.TabIndex = 3
        Me.lnkDetail4.TabStop = True
        Me.lnkDetail4.Tag = "4"
        Me.lnkDetail4.Text = "詳細"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(52, 28)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(281, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "国交省告示の諸式により地盤の許容応力度を算出します"
        '
        'lnkJiban
        '
        Me.lnkJiban.AutoSize = True
        Me.lnkJiban.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkJiban.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkJiban.Location = New System.Drawing.Point(52, 8)
        Me.lnkJiban.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkJiban.Name = "lnkJiban"
        Me.lnkJiban.Size = New System.Drawing.Size(101, 15)
        Me.lnkJiban.TabIndex = 1
        Me.lnkJiban.TabStop = True
        Me.lnkJiban.Tag = "4"
        Me.lnkJiban.Text = "地盤の許容応力度"
        '
        'picJiban
        '
        Me.picJiban.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJiban.Image = CType(resources.GetObject("picJiban.Image"), System.Drawing.Image)
        Me.picJiban.Location = New System.Drawing.Point(9, 10)
        Me.picJiban.Margin = New System.Windows.Forms.Padding(4)
        Me.picJiban.Name = "picJiban"
        Me.picJiban.Size = New System.Drawing.Size(32, 32)
        Me.picJiban.TabIndex = 0
        Me.picJiban.TabStop = False
        Me.picJiban.Tag = "4"
        '
        'lnkClose
        '
        Me.lnkClose.AutoSize = True
        Me.lnkClose.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkClose.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkClose.Location = New System.Drawing.Point(456, 304)
        Me.lnkClose.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkClose.Name = "lnkClose"
        Me.lnkClose.Size = New System.Drawing.Size(37, 15)
        Me.lnkClose.TabIndex = 0
        Me.lnkClose.TabStop = True
        Me.lnkClose.Text = "閉じる"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.lnkDetail5)
        Me.Panel5.Controls.Add(Me.lnkKaidan)
        Me.Panel5.Controls.Add(Me.picKaidan)
        Me.Panel5.Location = New System.Drawing.Point(24, 8)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(456, 52)
        Me.Panel5.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(52, 28)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(284, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "鉄骨階段の桁材と踏板の応力計算・断面計算を行います"
        '
        'lnkDetail5
        '
        Me.lnkDetail5.AutoSize = True
        Me.lnkDetail5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDetail5.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkDetail5.Location = New System.Drawing.Point(340, 28)
        Me.lnkDetail5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkDetail5.Name = "lnkDetail5"
        Me.lnkDetail5.Size = New System.Drawing.Size(31, 15)
        Me.lnkDetail5.TabIndex = 1
        Me.lnkDetail5.TabStop = True
        Me.lnkDetail5.Tag = "5"
        Me.lnkDetail5.Text = "詳細"
        '
        'lnkKaidan
        '
        Me.lnkKaidan.AutoSize = True
        Me.lnkKaidan.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkKaidan.LinkColor = System.Drawing.Color.DarkBlue
        Me.lnkKaidan.Location = New System.Drawing.Point(52, 8)
        Me.lnkKaidan.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lnkKaidan.Name = "lnkKaidan"
        Me.lnkKaidan.Size = New System.Drawing.Size(89, 15)
        Me.lnkKaidan.TabIndex = 1
        Me.lnkKaidan.TabStop = True
        Me.lnkKaidan.Tag = "5"
        Me.lnkKaidan.Text = "鉄骨階段の設計"
        '
        'picKaidan
        '
        Me.picKaidan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKaidan.Image = CType(resources.GetObject("picKaidan.Image"), System.Drawing.Image)
        Me.picKaidan.Location = New System.Drawing.Point(9, 10)
        Me.picKaidan.Margin = New System.Windows.Forms.Padding(4)
        Me.picKaidan.Name = "picKaidan"
        Me.picKaidan.Size = New System.Drawing.Size(32, 32)
        Me.picKaidan.TabIndex = 0
        Me.picKaidan.TabStop = False
        Me.picKaidan.Tag = "5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label6.Location = New System.Drawing.Point(148, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 15)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "New"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 333)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.lnkClose)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "建築構造フリーツール"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picSteel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.picNejiri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.picKoshi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.picJiban, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.picKaidan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents lnkSteel As LinkLabel
    Friend WithEvents picSteel As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents lnkNejiri As LinkLabel
    Friend WithEvents picNejiri As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents lnkKoshi As LinkLabel
    Friend WithEvents picKoshi As PictureBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents lnkJiban As LinkLabel
    Friend WithEvents picJiban As PictureBox
    Friend WithEvents lnkClose As LinkLabel
    Friend WithEvents lnkDetail1 As LinkLabel
    Friend WithEvents lnkDetail2 As LinkLabel
    Friend WithEvents lnkDetail3 As LinkLabel
    Friend WithEvents lnkDetail4 As LinkLabel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents lnkDetail5 As LinkLabel
    Friend WithEvents lnkKaidan As LinkLabel
    Friend WithEvents picKaidan As PictureBox
    Friend WithEvents Label6 As Label
End Class
