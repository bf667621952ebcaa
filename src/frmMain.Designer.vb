<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.timCom = New System.Windows.Forms.Timer(Me.components)
        Me.bgRef = New System.ComponentModel.BackgroundWorker()
        Me.btnCom = New System.Windows.Forms.Button()
        Me.btnOut = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.D1 = New System.Windows.Forms.Button()
        Me.D2 = New System.Windows.Forms.Button()
        Me.D3 = New System.Windows.Forms.Button()
        Me.D4 = New System.Windows.Forms.Button()
        Me.D5 = New System.Windows.Forms.Button()
        Me.D6 = New System.Windows.Forms.Button()
        Me.D7 = New System.Windows.Forms.Button()
        Me.D8 = New System.Windows.Forms.Button()
        Me.U1 = New System.Windows.Forms.Button()
        Me.U2 = New System.Windows.Forms.Button()
        Me.U3 = New System.Windows.Forms.Button()
        Me.U4 = New System.Windows.Forms.Button()
        Me.U5 = New System.Windows.Forms.Button()
        Me.U6 = New System.Windows.Forms.Button()
        Me.U7 = New System.Windows.Forms.Button()
        Me.U8 = New System.Windows.Forms.Button()
        Me.l1 = New System.Windows.Forms.Label()
        Me.l2 = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.l4 = New System.Windows.Forms.Label()
        Me.l5 = New System.Windows.Forms.Label()
        Me.l6 = New System.Windows.Forms.Label()
        Me.l7 = New System.Windows.Forms.Label()
        Me.l8 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'timCom
        '
        Me.timCom.Interval = 50
        '
        'bgRef
        '
        '
        'btnCom
        '
        Me.btnCom.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCom.Location = New System.Drawing.Point(14, 12)
        Me.btnCom.Name = "btnCom"
        Me.btnCom.Size = New System.Drawing.Size(84, 52)
        Me.btnCom.TabIndex = 2
        Me.btnCom.Text = "接続"
        Me.btnCom.UseVisualStyleBackColor = False
        '
        'btnOut
        '
        Me.btnOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOut.BackColor = System.Drawing.Color.Gainsboro
        Me.btnOut.Enabled = False
        Me.btnOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOut.Location = New System.Drawing.Point(343, 191)
        Me.btnOut.Name = "btnOut"
        Me.btnOut.Size = New System.Drawing.Size(163, 52)
        Me.btnOut.TabIndex = 5
        Me.btnOut.Text = "出力"
        Me.btnOut.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(334, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 40)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(253, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'D1
        '
        Me.D1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D1.Enabled = False
        Me.D1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D1.Location = New System.Drawing.Point(405, 148)
        Me.D1.Margin = New System.Windows.Forms.Padding(0)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(56, 33)
        Me.D1.TabIndex = 47
        Me.D1.Text = "ー"
        Me.D1.UseVisualStyleBackColor = False
        '
        'D2
        '
        Me.D2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D2.Enabled = False
        Me.D2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D2.Location = New System.Drawing.Point(349, 148)
        Me.D2.Margin = New System.Windows.Forms.Padding(0)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(56, 33)
        Me.D2.TabIndex = 46
        Me.D2.Text = "ー"
        Me.D2.UseVisualStyleBackColor = False
        '
        'D3
        '
        Me.D3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D3.Enabled = False
        Me.D3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D3.Location = New System.Drawing.Point(293, 148)
        Me.D3.Margin = New System.Windows.Forms.Padding(0)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(56, 33)
        Me.D3.TabIndex = 45
        Me.D3.Text = "ー"
        Me.D3.UseVisualStyleBackColor = False
        '
        'D4
        '
        Me.D4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D4.Enabled = False
        Me.D4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D4.Location = New System.Drawing.Point(237, 148)
        Me.D4.Margin = New System.Windows.Forms.Padding(0)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(56, 33)
        Me.D4.TabIndex = 44
        Me.D4.Text = "ー"
        Me.D4.UseVisualStyleBackColor = False
        '
        'D5
        '
        Me.D5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D5.Enabled = False
        Me.D5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D5.Location = New System.Drawing.Point(181, 148)
        Me.D5.Margin = New System.Windows.Forms.Padding(0)
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(56, 33)
        Me.D5.TabIndex = 43
        Me.D5.Text = "ー"
        Me.D5.UseVisualStyleBackColor = False
        '
        'D6
        '
        Me.D6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D6.Enabled = False
        Me.D6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D6.Location = New System.Drawing.Point(125, 148)
        Me.D6.Margin = New System.Windows.Forms.Padding(0)
        Me.D6.Name = "D6"
        Me.D6.Size = New System.Drawing.Size(56, 33)
        Me.D6.TabIndex = 42
        Me.D6.Text = "ー"
        Me.D6.UseVisualStyleBackColor = False
        '
        'D7
        '
        Me.D7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D7.Enabled = False
        Me.D7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D7.Location = New System.Drawing.Point(69, 148)
        Me.D7.Margin = New System.Windows.Forms.Padding(0)
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(56, 33)
        Me.D7.TabIndex = 41
        Me.D7.Text = "ー"
        Me.D7.UseVisualStyleBackColor = False
        '
        'D8
        '
        Me.D8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D8.Enabled = False
        Me.D8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D8.Location = New System.Drawing.Point(13, 148)
        Me.D8.Margin = New System.Windows.Forms.Padding(0)
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(56, 33)
        Me.D8.TabIndex = 40
        Me.D8.Text = "ー"
        Me.D8.UseVisualStyleBackColor = False
        '
        'U1
        '
        Me.U1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.U1.Enabled = False
        Me.U1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.U1.Location = New System.Drawing.Point(405, 48)
        Me.U1.Margin = New System.Windows.Forms.Padding(0)
        Me.U1.Name = "U1"
        Me.U1.Size = New System.Drawing.Size(56, 33)
        Me.U1.TabIndex = 39
        Me.U1.Text = "＋"
        Me.U1.UseVisualStyleBackColor = False
        '
        'U2
        '
        Me.U2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.U2.Enabled = False
        Me.U2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.U2.Location = New System.Drawing.Point(349, 48)
        Me.U2.Margin = New System.Windows.Forms.Padding(0)
        Me.U2.Name = "U2"
        Me.U2.Size = New System.Drawing.Size(56, 33)
        Me.U2.TabIndex = 38
        Me.U2.Text = "＋"
        Me.U2.UseVisualStyleBackColor = False
        '
        'U3
        '
        Me.U3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.U3.Enabled = False
        Me.U3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.U3.Location = New System.Drawing.Point(293, 48)
        Me.U3.Margin = New System.Windows.Forms.Padding(0)
        Me.U3.Name = "U3"
        Me.U3.Size = New System.Drawing.Size(56, 33)
        Me.U3.TabIndex = 37
        Me.U3.Text = "＋"
        Me.U3.UseVisualStyleBackColor = False
        '
        'U4
        '
        Me.U4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.U4.Enabled = False
        Me.U4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.U4.Location = New System.Drawing.Point(237, 48)
        Me.U4.Margin = New System.Windows.Forms.Padding(0)
        Me.U4.Name = "U4"
        Me.U4.Size = New System.Drawing.Size(56, 33)
        Me.U4.TabIndex = 36
        Me.U4.Text = "＋"
        Me.U4.UseVisualStyleBackColor = False
        '
        'U5
        '
        Me.U5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.U5.Enabled = False
        Me.U5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.U5.Location = New System.Drawing.Point(181, 48)
        Me.U5.Margin = New System.Windows.Forms.Padding(0)
        Me.U5.Name = "U5"
        Me.U5.Size = New System.Drawing.Size(56, 33)
        Me.U5.TabIndex = 35
        Me.U5.Text = "＋"
        Me.U5.UseVisualStyleBackColor = False
        '
        'U6
        '
        Me.U6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.U6.Enabled = False
        Me.U6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.U6.Location = New System.Drawing.Point(125, 48)
        Me.U6.Margin = New System.Windows.Forms.Padding(0)
        Me.U6.Name = "U6"
        Me.U6.Size = New System.Drawing.Size(56, 33)
        Me.U6.TabIndex = 34
        Me.U6.Text = "＋"
        Me.U6.UseVisualStyleBackColor = False
        '
        'U7
        '
        Me.U7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.U7.Enabled = False
        Me.U7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.U7.Location = New System.Drawing.Point(69, 48)
        Me.U7.Margin = New System.Windows.Forms.Padding(0)
        Me.U7.Name = "U7"
        Me.U7.Size = New System.Drawing.Size(56, 33)
        Me.U7.TabIndex = 33
        Me.U7.Text = "＋"
        Me.U7.UseVisualStyleBackColor = False
        '
        'U8
        '
        Me.U8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.U8.Enabled = False
        Me.U8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.U8.Location = New System.Drawing.Point(13, 48)
        Me.U8.Margin = New System.Windows.Forms.Padding(0)
        Me.U8.Name = "U8"
        Me.U8.Size = New System.Drawing.Size(56, 33)
        Me.U8.TabIndex = 32
        Me.U8.Text = "＋"
        Me.U8.UseVisualStyleBackColor = False
        '
        'l1
        '
        Me.l1.BackColor = System.Drawing.Color.White
        Me.l1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l1.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l1.Location = New System.Drawing.Point(405, 81)
        Me.l1.Margin = New System.Windows.Forms.Padding(0)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(56, 67)
        Me.l1.TabIndex = 31
        Me.l1.Text = "１"
        Me.l1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l2
        '
        Me.l2.BackColor = System.Drawing.Color.White
        Me.l2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l2.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l2.Location = New System.Drawing.Point(349, 81)
        Me.l2.Margin = New System.Windows.Forms.Padding(0)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(56, 67)
        Me.l2.TabIndex = 30
        Me.l2.Text = "１"
        Me.l2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l3
        '
        Me.l3.BackColor = System.Drawing.Color.White
        Me.l3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l3.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l3.Location = New System.Drawing.Point(293, 81)
        Me.l3.Margin = New System.Windows.Forms.Padding(0)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(56, 67)
        Me.l3.TabIndex = 29
        Me.l3.Text = "１"
        Me.l3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l4
        '
        Me.l4.BackColor = System.Drawing.Color.White
        Me.l4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l4.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l4.Location = New System.Drawing.Point(237, 81)
        Me.l4.Margin = New System.Windows.Forms.Padding(0)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(56, 67)
        Me.l4.TabIndex = 28
        Me.l4.Text = "１"
        Me.l4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l5
        '
        Me.l5.BackColor = System.Drawing.Color.White
        Me.l5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l5.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l5.Location = New System.Drawing.Point(181, 81)
        Me.l5.Margin = New System.Windows.Forms.Padding(0)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(56, 67)
        Me.l5.TabIndex = 27
        Me.l5.Text = "１"
        Me.l5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l6
        '
        Me.l6.BackColor = System.Drawing.Color.White
        Me.l6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l6.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l6.Location = New System.Drawing.Point(125, 81)
        Me.l6.Margin = New System.Windows.Forms.Padding(0)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(56, 67)
        Me.l6.TabIndex = 26
        Me.l6.Text = "１"
        Me.l6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l7
        '
        Me.l7.BackColor = System.Drawing.Color.White
        Me.l7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l7.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l7.Location = New System.Drawing.Point(69, 81)
        Me.l7.Margin = New System.Windows.Forms.Padding(0)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(56, 67)
        Me.l7.TabIndex = 25
        Me.l7.Text = "１"
        Me.l7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l8
        '
        Me.l8.BackColor = System.Drawing.Color.White
        Me.l8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l8.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l8.Location = New System.Drawing.Point(13, 81)
        Me.l8.Margin = New System.Windows.Forms.Padding(0)
        Me.l8.Name = "l8"
        Me.l8.Size = New System.Drawing.Size(56, 67)
        Me.l8.TabIndex = 24
        Me.l8.Text = "１"
        Me.l8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(467, 12)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(55, 23)
        Me.LinkLabel1.TabIndex = 48
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "使い方"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(163, 351)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 23)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "対象：ウェルパイン社製DDSーLSI使用　DDSキット"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(465, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 36)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Hz"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.D1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.D2)
        Me.Panel1.Controls.Add(Me.D3)
        Me.Panel1.Controls.Add(Me.D4)
        Me.Panel1.Controls.Add(Me.D5)
        Me.Panel1.Controls.Add(Me.D6)
        Me.Panel1.Controls.Add(Me.D7)
        Me.Panel1.Controls.Add(Me.D8)
        Me.Panel1.Controls.Add(Me.U1)
        Me.Panel1.Controls.Add(Me.U2)
        Me.Panel1.Controls.Add(Me.U3)
        Me.Panel1.Controls.Add(Me.U4)
        Me.Panel1.Controls.Add(Me.U5)
        Me.Panel1.Controls.Add(Me.U6)
        Me.Panel1.Controls.Add(Me.U7)
        Me.Panel1.Controls.Add(Me.U8)
        Me.Panel1.Controls.Add(Me.l1)
        Me.Panel1.Controls.Add(Me.l2)
        Me.Panel1.Controls.Add(Me.l3)
        Me.Panel1.Controls.Add(Me.l4)
        Me.Panel1.Controls.Add(Me.l5)
        Me.Panel1.Controls.Add(Me.l6)
        Me.Panel1.Controls.Add(Me.l7)
        Me.Panel1.Controls.Add(Me.l8)
        Me.Panel1.Controls.Add(Me.btnOut)
        Me.Panel1.Location = New System.Drawing.Point(12, 77)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(519, 260)
        Me.Panel1.TabIndex = 51
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(499, 38)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "メインモニター"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(543, 383)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCom)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Text = "WEL Link"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents timCom As System.Windows.Forms.Timer
    Friend WithEvents bgRef As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCom As System.Windows.Forms.Button
    Friend WithEvents btnOut As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents D1 As System.Windows.Forms.Button
    Friend WithEvents D2 As System.Windows.Forms.Button
    Friend WithEvents D3 As System.Windows.Forms.Button
    Friend WithEvents D4 As System.Windows.Forms.Button
    Friend WithEvents D5 As System.Windows.Forms.Button
    Friend WithEvents D6 As System.Windows.Forms.Button
    Friend WithEvents D7 As System.Windows.Forms.Button
    Friend WithEvents D8 As System.Windows.Forms.Button
    Friend WithEvents U1 As System.Windows.Forms.Button
    Friend WithEvents U2 As System.Windows.Forms.Button
    Friend WithEvents U3 As System.Windows.Forms.Button
    Friend WithEvents U4 As System.Windows.Forms.Button
    Friend WithEvents U5 As System.Windows.Forms.Button
    Friend WithEvents U6 As System.Windows.Forms.Button
    Friend WithEvents U7 As System.Windows.Forms.Button
    Friend WithEvents U8 As System.Windows.Forms.Button
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents l6 As System.Windows.Forms.Label
    Friend WithEvents l7 As System.Windows.Forms.Label
    Friend WithEvents l8 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
