Partial Class Form1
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
        Me.components = New System.ComponentModel.Container
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button99 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(130, 401)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(109, 28)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "一次方程式"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.Location = New System.Drawing.Point(130, 435)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(109, 28)
        Me.Button19.TabIndex = 11
        Me.Button19.Text = "連立方程式"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button20.Location = New System.Drawing.Point(254, 61)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(109, 28)
        Me.Button20.TabIndex = 10
        Me.Button20.Text = "因数分解"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button21.Location = New System.Drawing.Point(254, 27)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(109, 28)
        Me.Button21.TabIndex = 22
        Me.Button21.Text = "展開練習"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button22.Location = New System.Drawing.Point(254, 163)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(109, 28)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "ルート計算"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Blue
        Me.Button24.Location = New System.Drawing.Point(508, 432)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(99, 40)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "終  了"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button27.Location = New System.Drawing.Point(130, 367)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(109, 28)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "文字除法分配"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button28.Location = New System.Drawing.Point(130, 333)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(109, 28)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "文字乗法除法"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(621, 513)
        Me.TabControl1.TabIndex = 29
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button115)
        Me.TabPage1.Controls.Add(Me.Button113)
        Me.TabPage1.Controls.Add(Me.Button112)
        Me.TabPage1.Controls.Add(Me.Button108)
        Me.TabPage1.Controls.Add(Me.Button104)
        Me.TabPage1.Controls.Add(Me.Button100)
        Me.TabPage1.Controls.Add(Me.Button94)
        Me.TabPage1.Controls.Add(Me.Button92)
        Me.TabPage1.Controls.Add(Me.Button90)
        Me.TabPage1.Controls.Add(Me.Button88)
        Me.TabPage1.Controls.Add(Me.Button86)
        Me.TabPage1.Controls.Add(Me.Button84)
        Me.TabPage1.Controls.Add(Me.Button82)
        Me.TabPage1.Controls.Add(Me.Button69)
        Me.TabPage1.Controls.Add(Me.Button67)
        Me.TabPage1.Controls.Add(Me.Button58)
        Me.TabPage1.Controls.Add(Me.Button46)
        Me.TabPage1.Controls.Add(Me.Button40)
        Me.TabPage1.Controls.Add(Me.Button41)
        Me.TabPage1.Controls.Add(Me.Button42)
        Me.TabPage1.Controls.Add(Me.Button43)
        Me.TabPage1.Controls.Add(Me.Button44)
        Me.TabPage1.Controls.Add(Me.Button45)
        Me.TabPage1.Controls.Add(Me.Button33)
        Me.TabPage1.Controls.Add(Me.Button34)
        Me.TabPage1.Controls.Add(Me.Button35)
        Me.TabPage1.Controls.Add(Me.Button36)
        Me.TabPage1.Controls.Add(Me.Button37)
        Me.TabPage1.Controls.Add(Me.Button38)
        Me.TabPage1.Controls.Add(Me.Button39)
        Me.TabPage1.Controls.Add(Me.Button32)
        Me.TabPage1.Controls.Add(Me.Button31)
        Me.TabPage1.Controls.Add(Me.Button30)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(613, 487)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "１年生問題"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button115.Location = New System.Drawing.Point(466, 51)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(141, 40)
        Me.Button115.TabIndex = 61
        Me.Button115.Text = "１次方程式２"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button113.Location = New System.Drawing.Point(466, 6)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(141, 40)
        Me.Button113.TabIndex = 60
        Me.Button113.Text = "１年計算実力検査"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button112.Location = New System.Drawing.Point(311, 419)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(141, 40)
        Me.Button112.TabIndex = 59
        Me.Button112.Text = "％や割合の問題"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button108.Location = New System.Drawing.Point(311, 374)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(141, 40)
        Me.Button108.TabIndex = 58
        Me.Button108.Text = "代入計算"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button104.Location = New System.Drawing.Point(311, 327)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(141, 40)
        Me.Button104.TabIndex = 57
        Me.Button104.Text = "１年ことば問題"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button100.Location = New System.Drawing.Point(311, 281)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(141, 40)
        Me.Button100.TabIndex = 56
        Me.Button100.Text = "座標の問題"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button94.Location = New System.Drawing.Point(311, 235)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(141, 40)
        Me.Button94.TabIndex = 55
        Me.Button94.Text = "反比例のグラフ式"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button92.Location = New System.Drawing.Point(311, 189)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(141, 40)
        Me.Button92.TabIndex = 54
        Me.Button92.Text = "比例のグラフ式"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button90.Location = New System.Drawing.Point(311, 143)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(141, 40)
        Me.Button90.TabIndex = 53
        Me.Button90.Text = "立体の体積"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button88.Location = New System.Drawing.Point(311, 97)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(141, 40)
        Me.Button88.TabIndex = 52
        Me.Button88.Text = "おうぎ形の面積"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button86.Location = New System.Drawing.Point(311, 51)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(141, 40)
        Me.Button86.TabIndex = 51
        Me.Button86.Text = "立体の表面積"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button84.Location = New System.Drawing.Point(311, 5)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(141, 40)
        Me.Button84.TabIndex = 50
        Me.Button84.Text = "おうぎ形の弧の長さ "
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button82.Location = New System.Drawing.Point(156, 419)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(141, 40)
        Me.Button82.TabIndex = 49
        Me.Button82.Text = "比例・反比例の式"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button69.Location = New System.Drawing.Point(156, 5)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(141, 40)
        Me.Button69.TabIndex = 48
        Me.Button69.Text = "分数の乗法除法"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button67.Location = New System.Drawing.Point(3, 421)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(138, 40)
        Me.Button67.TabIndex = 47
        Me.Button67.Text = "分数加法減法"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.Blue
        Me.Button58.Location = New System.Drawing.Point(475, 428)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(123, 38)
        Me.Button58.TabIndex = 46
        Me.Button58.Text = "終　了"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button46.Location = New System.Drawing.Point(156, 373)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(141, 40)
        Me.Button46.TabIndex = 45
        Me.Button46.Text = "一次方程式"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button40.Location = New System.Drawing.Point(156, 143)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(141, 40)
        Me.Button40.TabIndex = 44
        Me.Button40.Text = "乗法除法混合"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button41.Location = New System.Drawing.Point(156, 189)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(141, 40)
        Me.Button41.TabIndex = 43
        Me.Button41.Text = "四則混合計算"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button42.Location = New System.Drawing.Point(156, 235)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(141, 40)
        Me.Button42.TabIndex = 42
        Me.Button42.Text = "文字加法減法"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button43.Location = New System.Drawing.Point(156, 281)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(141, 40)
        Me.Button43.TabIndex = 41
        Me.Button43.Text = "文字分配(簡単)"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button44.Location = New System.Drawing.Point(156, 327)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(141, 40)
        Me.Button44.TabIndex = 40
        Me.Button44.Text = "文字分配(難)"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button45.Location = New System.Drawing.Point(156, 97)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(141, 40)
        Me.Button45.TabIndex = 39
        Me.Button45.Text = "乗法計算 "
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button33.Location = New System.Drawing.Point(156, 51)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(141, 40)
        Me.Button33.TabIndex = 26
        Me.Button33.Text = "加法減法混合"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button34.Location = New System.Drawing.Point(3, 329)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(138, 40)
        Me.Button34.TabIndex = 25
        Me.Button34.Text = "項加法減法３"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button35.Location = New System.Drawing.Point(3, 281)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(138, 40)
        Me.Button35.TabIndex = 24
        Me.Button35.Text = "項加法減法２"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button36.Location = New System.Drawing.Point(3, 375)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(138, 40)
        Me.Button36.TabIndex = 23
        Me.Button36.Text = "項加法減法４"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button37.Location = New System.Drawing.Point(3, 143)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(138, 40)
        Me.Button37.TabIndex = 22
        Me.Button37.Text = "()×()小数"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button38.Location = New System.Drawing.Point(3, 189)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(138, 40)
        Me.Button38.TabIndex = 21
        Me.Button38.Text = "()÷()小数"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button39.Location = New System.Drawing.Point(3, 235)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(138, 40)
        Me.Button39.TabIndex = 20
        Me.Button39.Text = "(　)÷(　)"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button32.Location = New System.Drawing.Point(3, 97)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(138, 40)
        Me.Button32.TabIndex = 13
        Me.Button32.Text = "(  )×(  )"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button31.Location = New System.Drawing.Point(3, 51)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(138, 40)
        Me.Button31.TabIndex = 12
        Me.Button31.Text = "(  )－(  )"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button30.Location = New System.Drawing.Point(3, 5)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(138, 40)
        Me.Button30.TabIndex = 11
        Me.Button30.Text = "(  )＋(  )"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button111)
        Me.TabPage2.Controls.Add(Me.Button102)
        Me.TabPage2.Controls.Add(Me.Button98)
        Me.TabPage2.Controls.Add(Me.Button59)
        Me.TabPage2.Controls.Add(Me.Button54)
        Me.TabPage2.Controls.Add(Me.Button52)
        Me.TabPage2.Controls.Add(Me.Button53)
        Me.TabPage2.Controls.Add(Me.Button51)
        Me.TabPage2.Controls.Add(Me.Button47)
        Me.TabPage2.Controls.Add(Me.Button48)
        Me.TabPage2.Controls.Add(Me.Button49)
        Me.TabPage2.Controls.Add(Me.Button50)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(613, 487)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "２年生問題"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button111.Location = New System.Drawing.Point(173, 8)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(150, 40)
        Me.Button111.TabIndex = 50
        Me.Button111.Text = "角度の問題演習"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button102
        '
        Me.Button102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(6, 425)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(150, 40)
        Me.Button102.TabIndex = 49
        Me.Button102.Text = "２年ことば問題"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button98.Location = New System.Drawing.Point(6, 379)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(150, 40)
        Me.Button98.TabIndex = 48
        Me.Button98.Text = "直線のグラフ式"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.Blue
        Me.Button59.Location = New System.Drawing.Point(472, 433)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(123, 38)
        Me.Button59.TabIndex = 47
        Me.Button59.Text = "終　了"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button54.Location = New System.Drawing.Point(6, 333)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(150, 40)
        Me.Button54.TabIndex = 45
        Me.Button54.Text = "連立方程式"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button52.Location = New System.Drawing.Point(6, 241)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(150, 40)
        Me.Button52.TabIndex = 44
        Me.Button52.Text = "文字乗法除法"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button53.Location = New System.Drawing.Point(6, 287)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(150, 40)
        Me.Button53.TabIndex = 43
        Me.Button53.Text = "文字除法分配"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button51.Location = New System.Drawing.Point(6, 8)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(150, 40)
        Me.Button51.TabIndex = 42
        Me.Button51.Text = "文字分配(難)"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button47.Location = New System.Drawing.Point(6, 192)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(150, 40)
        Me.Button47.TabIndex = 41
        Me.Button47.Text = "文字の除法"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button48.Location = New System.Drawing.Point(6, 146)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(150, 40)
        Me.Button48.TabIndex = 40
        Me.Button48.Text = "文字の乗法"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button49.Location = New System.Drawing.Point(6, 54)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(150, 40)
        Me.Button49.TabIndex = 39
        Me.Button49.Text = "文字分配簡2年"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button50.Location = New System.Drawing.Point(6, 100)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(150, 40)
        Me.Button50.TabIndex = 38
        Me.Button50.Text = "文字分配難2年"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button107)
        Me.TabPage3.Controls.Add(Me.Button97)
        Me.TabPage3.Controls.Add(Me.Button81)
        Me.TabPage3.Controls.Add(Me.Button78)
        Me.TabPage3.Controls.Add(Me.Button77)
        Me.TabPage3.Controls.Add(Me.Button75)
        Me.TabPage3.Controls.Add(Me.Button73)
        Me.TabPage3.Controls.Add(Me.Button71)
        Me.TabPage3.Controls.Add(Me.Button66)
        Me.TabPage3.Controls.Add(Me.Button64)
        Me.TabPage3.Controls.Add(Me.Button62)
        Me.TabPage3.Controls.Add(Me.Button60)
        Me.TabPage3.Controls.Add(Me.Button55)
        Me.TabPage3.Controls.Add(Me.Button56)
        Me.TabPage3.Controls.Add(Me.Button57)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(613, 487)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "３年生問題"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button107.Location = New System.Drawing.Point(200, 190)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(188, 40)
        Me.Button107.TabIndex = 60
        Me.Button107.Text = "３年ことば問題"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button97.Location = New System.Drawing.Point(200, 144)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(188, 40)
        Me.Button97.TabIndex = 59
        Me.Button97.Text = "放物線のグラフ式"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button81.Location = New System.Drawing.Point(200, 98)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(188, 40)
        Me.Button81.TabIndex = 58
        Me.Button81.Text = "円周角と中心角"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button78.Location = New System.Drawing.Point(200, 52)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(188, 40)
        Me.Button78.TabIndex = 55
        Me.Button78.Text = "y=ax²と直線と面積"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button77.Location = New System.Drawing.Point(200, 6)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(188, 40)
        Me.Button77.TabIndex = 54
        Me.Button77.Text = "y=ax²と直線の式"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button75.Location = New System.Drawing.Point(6, 381)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(188, 43)
        Me.Button75.TabIndex = 53
        Me.Button75.Text = "対角線の長さ"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button73.Location = New System.Drawing.Point(6, 333)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(188, 42)
        Me.Button73.TabIndex = 52
        Me.Button73.Text = "y=ax²の変域"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button71.Location = New System.Drawing.Point(6, 285)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(188, 42)
        Me.Button71.TabIndex = 51
        Me.Button71.Text = "有理化練習"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button66.Location = New System.Drawing.Point(6, 191)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(188, 40)
        Me.Button66.TabIndex = 50
        Me.Button66.Text = "ルート乗法"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button64.Location = New System.Drawing.Point(6, 144)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(188, 40)
        Me.Button64.TabIndex = 49
        Me.Button64.Text = "ルート加法減法"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button62.Location = New System.Drawing.Point(6, 237)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(188, 42)
        Me.Button62.TabIndex = 48
        Me.Button62.Text = "三平方の定理"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.Blue
        Me.Button60.Location = New System.Drawing.Point(470, 431)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(123, 38)
        Me.Button60.TabIndex = 47
        Me.Button60.Text = "終　了"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button55.Location = New System.Drawing.Point(6, 6)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(188, 40)
        Me.Button55.TabIndex = 25
        Me.Button55.Text = "展開練習"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button56.Location = New System.Drawing.Point(6, 98)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(188, 40)
        Me.Button56.TabIndex = 24
        Me.Button56.Text = "ルート計算"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button57.Location = New System.Drawing.Point(6, 52)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(188, 40)
        Me.Button57.TabIndex = 23
        Me.Button57.Text = "因数分解"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button117)
        Me.TabPage4.Controls.Add(Me.Button116)
        Me.TabPage4.Controls.Add(Me.Button114)
        Me.TabPage4.Controls.Add(Me.Button65)
        Me.TabPage4.Controls.Add(Me.Button110)
        Me.TabPage4.Controls.Add(Me.Button109)
        Me.TabPage4.Controls.Add(Me.Button106)
        Me.TabPage4.Controls.Add(Me.Button105)
        Me.TabPage4.Controls.Add(Me.Button103)
        Me.TabPage4.Controls.Add(Me.Button101)
        Me.TabPage4.Controls.Add(Me.Button99)
        Me.TabPage4.Controls.Add(Me.Button96)
        Me.TabPage4.Controls.Add(Me.Button95)
        Me.TabPage4.Controls.Add(Me.Button93)
        Me.TabPage4.Controls.Add(Me.Button91)
        Me.TabPage4.Controls.Add(Me.Button89)
        Me.TabPage4.Controls.Add(Me.Button87)
        Me.TabPage4.Controls.Add(Me.Button85)
        Me.TabPage4.Controls.Add(Me.Button83)
        Me.TabPage4.Controls.Add(Me.Button80)
        Me.TabPage4.Controls.Add(Me.Button79)
        Me.TabPage4.Controls.Add(Me.Button76)
        Me.TabPage4.Controls.Add(Me.Button74)
        Me.TabPage4.Controls.Add(Me.Button72)
        Me.TabPage4.Controls.Add(Me.Button70)
        Me.TabPage4.Controls.Add(Me.Button68)
        Me.TabPage4.Controls.Add(Me.Button23)
        Me.TabPage4.Controls.Add(Me.Button63)
        Me.TabPage4.Controls.Add(Me.Button61)
        Me.TabPage4.Controls.Add(Me.Button28)
        Me.TabPage4.Controls.Add(Me.Button29)
        Me.TabPage4.Controls.Add(Me.Button27)
        Me.TabPage4.Controls.Add(Me.Button26)
        Me.TabPage4.Controls.Add(Me.Button24)
        Me.TabPage4.Controls.Add(Me.Button25)
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Button22)
        Me.TabPage4.Controls.Add(Me.Button11)
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.Button19)
        Me.TabPage4.Controls.Add(Me.Button14)
        Me.TabPage4.Controls.Add(Me.Button20)
        Me.TabPage4.Controls.Add(Me.Button16)
        Me.TabPage4.Controls.Add(Me.Button17)
        Me.TabPage4.Controls.Add(Me.Button18)
        Me.TabPage4.Controls.Add(Me.Button10)
        Me.TabPage4.Controls.Add(Me.Button7)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Button9)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(613, 487)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "全表示"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button117.Location = New System.Drawing.Point(254, 129)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(109, 28)
        Me.Button117.TabIndex = 76
        Me.Button117.Text = "ルート乗法"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button116.Location = New System.Drawing.Point(499, 129)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(108, 28)
        Me.Button116.TabIndex = 75
        Me.Button116.Text = "１次方程式２"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button114.Location = New System.Drawing.Point(499, 95)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(108, 28)
        Me.Button114.TabIndex = 74
        Me.Button114.Text = "１年計算実力"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button65.Location = New System.Drawing.Point(499, 61)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(108, 28)
        Me.Button65.TabIndex = 73
        Me.Button65.Text = "％や割合問題"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button110.Location = New System.Drawing.Point(379, 435)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(108, 28)
        Me.Button110.TabIndex = 72
        Me.Button110.Text = "角度の問題"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button109.Location = New System.Drawing.Point(255, 435)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(108, 28)
        Me.Button109.TabIndex = 71
        Me.Button109.Text = "代入計算"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button106.Location = New System.Drawing.Point(499, 27)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(108, 28)
        Me.Button106.TabIndex = 70
        Me.Button106.Text = "３年ことば問題"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button105.Location = New System.Drawing.Point(379, 401)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(108, 28)
        Me.Button105.TabIndex = 69
        Me.Button105.Text = "１年ことば問題"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button103.Location = New System.Drawing.Point(379, 367)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(108, 28)
        Me.Button103.TabIndex = 68
        Me.Button103.Text = "２年ことば問題"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(379, 333)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(108, 28)
        Me.Button101.TabIndex = 67
        Me.Button101.Text = "座標の問題"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button99.Location = New System.Drawing.Point(379, 299)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(108, 28)
        Me.Button99.TabIndex = 66
        Me.Button99.Text = "直線のグラフ式"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button96.Location = New System.Drawing.Point(379, 265)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(108, 28)
        Me.Button96.TabIndex = 65
        Me.Button96.Text = "放物線のグラフ式"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button95.Location = New System.Drawing.Point(379, 231)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(108, 28)
        Me.Button95.TabIndex = 64
        Me.Button95.Text = "反比例のグラフ式"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button93.Location = New System.Drawing.Point(379, 197)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(108, 28)
        Me.Button93.TabIndex = 63
        Me.Button93.Text = "比例のグラフ式"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button91.Location = New System.Drawing.Point(379, 163)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(108, 28)
        Me.Button91.TabIndex = 62
        Me.Button91.Text = "立体の体積"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button89.Location = New System.Drawing.Point(379, 129)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(108, 28)
        Me.Button89.TabIndex = 61
        Me.Button89.Text = "おうぎ形の面積"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button87.Location = New System.Drawing.Point(379, 95)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(108, 28)
        Me.Button87.TabIndex = 60
        Me.Button87.Text = "立体の表面積"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button85.Location = New System.Drawing.Point(379, 61)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(108, 28)
        Me.Button85.TabIndex = 59
        Me.Button85.Text = "おうぎ形弧の長さ"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button83.Location = New System.Drawing.Point(378, 27)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(109, 28)
        Me.Button83.TabIndex = 58
        Me.Button83.Text = "比例反比例の式"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button80.Location = New System.Drawing.Point(254, 367)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(109, 28)
        Me.Button80.TabIndex = 57
        Me.Button80.Text = "円周角と中心角"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button79.Location = New System.Drawing.Point(254, 333)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(109, 28)
        Me.Button79.TabIndex = 56
        Me.Button79.Text = "y=ax²と直線面積"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button76.Location = New System.Drawing.Point(254, 299)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(109, 28)
        Me.Button76.TabIndex = 47
        Me.Button76.Text = "y=ax²と直線の式"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button74.Location = New System.Drawing.Point(254, 265)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(109, 28)
        Me.Button74.TabIndex = 46
        Me.Button74.Text = "対角線の長さ"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button72.Location = New System.Drawing.Point(254, 231)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(109, 28)
        Me.Button72.TabIndex = 45
        Me.Button72.Text = "y=ax²の変域"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button70.Location = New System.Drawing.Point(254, 197)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(109, 28)
        Me.Button70.TabIndex = 44
        Me.Button70.Text = "有理化練習"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button68.Location = New System.Drawing.Point(9, 265)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(109, 28)
        Me.Button68.TabIndex = 43
        Me.Button68.Text = "分数の乗法除法"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button23.Location = New System.Drawing.Point(9, 231)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(109, 28)
        Me.Button23.TabIndex = 42
        Me.Button23.Text = "分数の加法減法"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button63.Location = New System.Drawing.Point(254, 95)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(109, 28)
        Me.Button63.TabIndex = 40
        Me.Button63.Text = "ルート加減法"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button61.Location = New System.Drawing.Point(254, 401)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(109, 28)
        Me.Button61.TabIndex = 39
        Me.Button61.Text = "三平方の定理"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button29.Location = New System.Drawing.Point(130, 27)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(109, 28)
        Me.Button29.TabIndex = 38
        Me.Button29.Text = "乗法除法混合"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button26.Location = New System.Drawing.Point(130, 299)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(109, 28)
        Me.Button26.TabIndex = 37
        Me.Button26.Text = "文字の除法"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button25.Location = New System.Drawing.Point(130, 265)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(109, 28)
        Me.Button25.TabIndex = 36
        Me.Button25.Text = "文字の乗法"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(130, 61)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(109, 28)
        Me.Button11.TabIndex = 35
        Me.Button11.Text = "四則混合計算"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(130, 95)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(109, 28)
        Me.Button12.TabIndex = 34
        Me.Button12.Text = "文字加法減法"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(130, 129)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(109, 28)
        Me.Button13.TabIndex = 33
        Me.Button13.Text = "文字分配(簡単)"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(130, 163)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(109, 28)
        Me.Button14.TabIndex = 32
        Me.Button14.Text = "文字分配(難)"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.Location = New System.Drawing.Point(6, 435)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(112, 28)
        Me.Button16.TabIndex = 31
        Me.Button16.Text = "乗法計算(４)"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(130, 197)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(109, 28)
        Me.Button17.TabIndex = 30
        Me.Button17.Text = "文字分配簡2年"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button18.Location = New System.Drawing.Point(130, 231)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(109, 28)
        Me.Button18.TabIndex = 29
        Me.Button18.Text = "文字分配難2年"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(9, 401)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(109, 28)
        Me.Button10.TabIndex = 19
        Me.Button10.Text = "加法減法混合"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(9, 333)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(109, 28)
        Me.Button7.TabIndex = 18
        Me.Button7.Text = "項加法減法３"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.Location = New System.Drawing.Point(9, 299)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(109, 28)
        Me.Button8.TabIndex = 17
        Me.Button8.Text = "項加法減法２"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(9, 367)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(109, 28)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "項加法減法４"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(9, 129)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(109, 28)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "()×()小数"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(9, 163)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(109, 28)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "()÷()小数"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(9, 197)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(109, 28)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "(　)÷(　)"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(9, 95)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(109, 28)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "(  )×(  )"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(9, 61)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(109, 28)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "(  )－(  )"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(9, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 28)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "(  )＋(  )"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(441, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 21)
        Me.Label1.TabIndex = 30
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 537)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Location = New System.Drawing.Point(400, 400)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
