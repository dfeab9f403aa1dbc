<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TRslt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TY2 = New System.Windows.Forms.TextBox
        Me.TX2 = New System.Windows.Forms.TextBox
        Me.TY1 = New System.Windows.Forms.TextBox
        Me.TX1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TPY = New System.Windows.Forms.TextBox
        Me.TNY = New System.Windows.Forms.TextBox
        Me.TPX = New System.Windows.Forms.TextBox
        Me.TNX = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TDist = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Tc = New System.Windows.Forms.TextBox
        Me.Tb = New System.Windows.Forms.TextBox
        Me.Ta = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TCc = New System.Windows.Forms.TextBox
        Me.TCb = New System.Windows.Forms.TextBox
        Me.TCa = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.TCY2 = New System.Windows.Forms.TextBox
        Me.TCX2 = New System.Windows.Forms.TextBox
        Me.TCY1 = New System.Windows.Forms.TextBox
        Me.TCX1 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Seed = New System.Windows.Forms.TextBox
        Me.RBY = New System.Windows.Forms.RadioButton
        Me.RBX = New System.Windows.Forms.RadioButton
        Me.TDRslt = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.TDY2 = New System.Windows.Forms.TextBox
        Me.TDX2 = New System.Windows.Forms.TextBox
        Me.TDY1 = New System.Windows.Forms.TextBox
        Me.TDX1 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TEY = New System.Windows.Forms.TextBox
        Me.TEX = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.TEc1 = New System.Windows.Forms.TextBox
        Me.TEb1 = New System.Windows.Forms.TextBox
        Me.TEa1 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TEc2 = New System.Windows.Forms.TextBox
        Me.TEb2 = New System.Windows.Forms.TextBox
        Me.TEa2 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TFA = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.OFD = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.TGA = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.TGY = New System.Windows.Forms.TextBox
        Me.TGX = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.THR = New System.Windows.Forms.TextBox
        Me.THY = New System.Windows.Forms.TextBox
        Me.THX = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.THY1 = New System.Windows.Forms.TextBox
        Me.THX1 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.THc = New System.Windows.Forms.TextBox
        Me.THb = New System.Windows.Forms.TextBox
        Me.THa = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.THY2 = New System.Windows.Forms.TextBox
        Me.THX2 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TIY = New System.Windows.Forms.TextBox
        Me.TIX = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.TICA = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TICR = New System.Windows.Forms.TextBox
        Me.TICY = New System.Windows.Forms.TextBox
        Me.TICX = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TRslt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TY2)
        Me.GroupBox1.Controls.Add(Me.TX2)
        Me.GroupBox1.Controls.Add(Me.TY1)
        Me.GroupBox1.Controls.Add(Me.TX1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 181)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "2点間の距離"
        '
        'TRslt
        '
        Me.TRslt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TRslt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TRslt.Location = New System.Drawing.Point(82, 154)
        Me.TRslt.Name = "TRslt"
        Me.TRslt.ReadOnly = True
        Me.TRslt.Size = New System.Drawing.Size(92, 19)
        Me.TRslt.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "結果"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 126)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "計算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TY2
        '
        Me.TY2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TY2.Location = New System.Drawing.Point(82, 101)
        Me.TY2.Name = "TY2"
        Me.TY2.Size = New System.Drawing.Size(92, 19)
        Me.TY2.TabIndex = 7
        '
        'TX2
        '
        Me.TX2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TX2.Location = New System.Drawing.Point(82, 75)
        Me.TX2.Name = "TX2"
        Me.TX2.Size = New System.Drawing.Size(92, 19)
        Me.TX2.TabIndex = 6
        '
        'TY1
        '
        Me.TY1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TY1.Location = New System.Drawing.Point(82, 49)
        Me.TY1.Name = "TY1"
        Me.TY1.Size = New System.Drawing.Size(92, 19)
        Me.TY1.TabIndex = 5
        '
        'TX1
        '
        Me.TX1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TX1.Location = New System.Drawing.Point(82, 25)
        Me.TX1.Name = "TX1"
        Me.TX1.Size = New System.Drawing.Size(92, 19)
        Me.TX1.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "点2 Y座標"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "点2 X座標"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "点1 Y座標"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "点1 X座標"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TPY)
        Me.GroupBox2.Controls.Add(Me.TNY)
        Me.GroupBox2.Controls.Add(Me.TPX)
        Me.GroupBox2.Controls.Add(Me.TNX)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TDist)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Tc)
        Me.GroupBox2.Controls.Add(Me.Tb)
        Me.GroupBox2.Controls.Add(Me.Ta)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 211)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 287)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "直線と点の直交距離"
        '
        'TPY
        '
        Me.TPY.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TPY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TPY.Location = New System.Drawing.Point(82, 142)
        Me.TPY.Name = "TPY"
        Me.TPY.Size = New System.Drawing.Size(92, 19)
        Me.TPY.TabIndex = 14
        '
        'TNY
        '
        Me.TNY.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TNY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TNY.Location = New System.Drawing.Point(82, 245)
        Me.TNY.Name = "TNY"
        Me.TNY.ReadOnly = True
        Me.TNY.Size = New System.Drawing.Size(92, 19)
        Me.TNY.TabIndex = 18
        '
        'TPX
        '
        Me.TPX.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TPX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TPX.Location = New System.Drawing.Point(82, 118)
        Me.TPX.Name = "TPX"
        Me.TPX.Size = New System.Drawing.Size(92, 19)
        Me.TPX.TabIndex = 13
        '
        'TNX
        '
        Me.TNX.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TNX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TNX.Location = New System.Drawing.Point(82, 221)
        Me.TNX.Name = "TNX"
        Me.TNX.ReadOnly = True
        Me.TNX.Size = New System.Drawing.Size(92, 19)
        Me.TNX.TabIndex = 17
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 145)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 12)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "点 Y座標"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 12)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "交点 Y座標"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 121)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 12)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "点 X座標"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 12)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "交点 X座標"
        '
        'TDist
        '
        Me.TDist.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TDist.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TDist.Location = New System.Drawing.Point(82, 193)
        Me.TDist.Name = "TDist"
        Me.TDist.ReadOnly = True
        Me.TDist.Size = New System.Drawing.Size(92, 19)
        Me.TDist.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(47, 196)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "距離"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(20, 164)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "計算"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Tc
        '
        Me.Tc.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Tc.Location = New System.Drawing.Point(82, 92)
        Me.Tc.Name = "Tc"
        Me.Tc.Size = New System.Drawing.Size(92, 19)
        Me.Tc.TabIndex = 12
        '
        'Tb
        '
        Me.Tb.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Tb.Location = New System.Drawing.Point(82, 66)
        Me.Tb.Name = "Tb"
        Me.Tb.Size = New System.Drawing.Size(92, 19)
        Me.Tb.TabIndex = 11
        '
        'Ta
        '
        Me.Ta.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Ta.Location = New System.Drawing.Point(82, 42)
        Me.Ta.Name = "Ta"
        Me.Ta.Size = New System.Drawing.Size(92, 19)
        Me.Ta.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(65, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "c"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(65, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "b"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(65, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 12)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "a"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = " 直線ax+by+c=0のa, b, cの値"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TCc)
        Me.GroupBox3.Controls.Add(Me.TCb)
        Me.GroupBox3.Controls.Add(Me.TCa)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.TCY2)
        Me.GroupBox3.Controls.Add(Me.TCX2)
        Me.GroupBox3.Controls.Add(Me.TCY1)
        Me.GroupBox3.Controls.Add(Me.TCX1)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Location = New System.Drawing.Point(218, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 235)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2点を結ぶ直線の方程式"
        '
        'TCc
        '
        Me.TCc.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TCc.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TCc.Location = New System.Drawing.Point(82, 204)
        Me.TCc.Name = "TCc"
        Me.TCc.ReadOnly = True
        Me.TCc.Size = New System.Drawing.Size(92, 19)
        Me.TCc.TabIndex = 18
        '
        'TCb
        '
        Me.TCb.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TCb.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TCb.Location = New System.Drawing.Point(82, 178)
        Me.TCb.Name = "TCb"
        Me.TCb.ReadOnly = True
        Me.TCb.Size = New System.Drawing.Size(92, 19)
        Me.TCb.TabIndex = 17
        '
        'TCa
        '
        Me.TCa.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TCa.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TCa.Location = New System.Drawing.Point(82, 154)
        Me.TCa.Name = "TCa"
        Me.TCa.ReadOnly = True
        Me.TCa.Size = New System.Drawing.Size(92, 19)
        Me.TCa.TabIndex = 16
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(65, 207)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(11, 12)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "c"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(65, 181)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "b"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(65, 157)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(11, 12)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "a"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 157)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "結果"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(20, 126)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "計算"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TCY2
        '
        Me.TCY2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TCY2.Location = New System.Drawing.Point(82, 101)
        Me.TCY2.Name = "TCY2"
        Me.TCY2.Size = New System.Drawing.Size(92, 19)
        Me.TCY2.TabIndex = 7
        '
        'TCX2
        '
        Me.TCX2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TCX2.Location = New System.Drawing.Point(82, 75)
        Me.TCX2.Name = "TCX2"
        Me.TCX2.Size = New System.Drawing.Size(92, 19)
        Me.TCX2.TabIndex = 6
        '
        'TCY1
        '
        Me.TCY1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TCY1.Location = New System.Drawing.Point(82, 49)
        Me.TCY1.Name = "TCY1"
        Me.TCY1.Size = New System.Drawing.Size(92, 19)
        Me.TCY1.TabIndex = 5
        '
        'TCX1
        '
        Me.TCX1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TCX1.Location = New System.Drawing.Point(82, 25)
        Me.TCX1.Name = "TCX1"
        Me.TCX1.Size = New System.Drawing.Size(92, 19)
        Me.TCX1.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 104)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 12)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "点2 Y座標"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(18, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 12)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "点2 X座標"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 12)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "点1 Y座標"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "点1 X座標"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Controls.Add(Me.TDRslt)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.TDY2)
        Me.GroupBox4.Controls.Add(Me.TDX2)
        Me.GroupBox4.Controls.Add(Me.TDY1)
        Me.GroupBox4.Controls.Add(Me.TDX1)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Location = New System.Drawing.Point(218, 253)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 245)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "2点を結ぶ直線上のX又はY座標を与えて対のY又はX座標を求める"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Seed)
        Me.GroupBox5.Controls.Add(Me.RBY)
        Me.GroupBox5.Controls.Add(Me.RBX)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 122)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(170, 59)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "与える座標"
        '
        'Seed
        '
        Me.Seed.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Seed.Location = New System.Drawing.Point(67, 34)
        Me.Seed.Name = "Seed"
        Me.Seed.Size = New System.Drawing.Size(92, 19)
        Me.Seed.TabIndex = 8
        '
        'RBY
        '
        Me.RBY.AutoSize = True
        Me.RBY.Location = New System.Drawing.Point(69, 18)
        Me.RBY.Name = "RBY"
        Me.RBY.Size = New System.Drawing.Size(54, 16)
        Me.RBY.TabIndex = 1
        Me.RBY.Text = "Y座標"
        Me.RBY.UseVisualStyleBackColor = True
        '
        'RBX
        '
        Me.RBX.AutoSize = True
        Me.RBX.Checked = True
        Me.RBX.Location = New System.Drawing.Point(7, 18)
        Me.RBX.Name = "RBX"
        Me.RBX.Size = New System.Drawing.Size(54, 16)
        Me.RBX.TabIndex = 0
        Me.RBX.TabStop = True
        Me.RBX.Text = "X座標"
        Me.RBX.UseVisualStyleBackColor = True
        '
        'TDRslt
        '
        Me.TDRslt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TDRslt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TDRslt.Location = New System.Drawing.Point(82, 215)
        Me.TDRslt.Name = "TDRslt"
        Me.TDRslt.ReadOnly = True
        Me.TDRslt.Size = New System.Drawing.Size(92, 19)
        Me.TDRslt.TabIndex = 10
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(18, 218)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 12)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "結果"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(20, 187)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "計算"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TDY2
        '
        Me.TDY2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TDY2.Location = New System.Drawing.Point(82, 101)
        Me.TDY2.Name = "TDY2"
        Me.TDY2.Size = New System.Drawing.Size(92, 19)
        Me.TDY2.TabIndex = 7
        '
        'TDX2
        '
        Me.TDX2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TDX2.Location = New System.Drawing.Point(82, 75)
        Me.TDX2.Name = "TDX2"
        Me.TDX2.Size = New System.Drawing.Size(92, 19)
        Me.TDX2.TabIndex = 6
        '
        'TDY1
        '
        Me.TDY1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TDY1.Location = New System.Drawing.Point(82, 49)
        Me.TDY1.Name = "TDY1"
        Me.TDY1.Size = New System.Drawing.Size(92, 19)
        Me.TDY1.TabIndex = 5
        '
        'TDX1
        '
        Me.TDX1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TDX1.Location = New System.Drawing.Point(82, 25)
        Me.TDX1.Name = "TDX1"
        Me.TDX1.Size = New System.Drawing.Size(92, 19)
        Me.TDX1.TabIndex = 4
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(18, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 12)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "点2 Y座標"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(18, 78)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 12)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "点2 X座標"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(18, 52)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 12)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "点1 Y座標"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(18, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 12)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "点1 X座標"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TEc2)
        Me.GroupBox6.Controls.Add(Me.TEb2)
        Me.GroupBox6.Controls.Add(Me.TEa2)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.TEY)
        Me.GroupBox6.Controls.Add(Me.TEX)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Button5)
        Me.GroupBox6.Controls.Add(Me.TEc1)
        Me.GroupBox6.Controls.Add(Me.TEb1)
        Me.GroupBox6.Controls.Add(Me.TEa1)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Location = New System.Drawing.Point(424, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 292)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "直線の交点を求める"
        '
        'TEY
        '
        Me.TEY.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TEY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TEY.Location = New System.Drawing.Point(82, 266)
        Me.TEY.Name = "TEY"
        Me.TEY.ReadOnly = True
        Me.TEY.Size = New System.Drawing.Size(92, 19)
        Me.TEY.TabIndex = 18
        '
        'TEX
        '
        Me.TEX.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TEX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TEX.Location = New System.Drawing.Point(82, 242)
        Me.TEX.Name = "TEX"
        Me.TEX.ReadOnly = True
        Me.TEX.Size = New System.Drawing.Size(92, 19)
        Me.TEX.TabIndex = 17
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(18, 269)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 12)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "交点 Y座標"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(18, 245)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 12)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "交点 X座標"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(20, 213)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "計算"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TEc1
        '
        Me.TEc1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TEc1.Location = New System.Drawing.Point(82, 92)
        Me.TEc1.Name = "TEc1"
        Me.TEc1.Size = New System.Drawing.Size(92, 19)
        Me.TEc1.TabIndex = 12
        '
        'TEb1
        '
        Me.TEb1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TEb1.Location = New System.Drawing.Point(82, 66)
        Me.TEb1.Name = "TEb1"
        Me.TEb1.Size = New System.Drawing.Size(92, 19)
        Me.TEb1.TabIndex = 11
        '
        'TEa1
        '
        Me.TEa1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TEa1.Location = New System.Drawing.Point(82, 42)
        Me.TEa1.Name = "TEa1"
        Me.TEa1.Size = New System.Drawing.Size(92, 19)
        Me.TEa1.TabIndex = 10
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(65, 95)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 12)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "c"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(65, 69)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 12)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "b"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(65, 45)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(11, 12)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "a"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(18, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(159, 12)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = " 直線1 ax+by+c=0のa, b, cの値"
        '
        'TEc2
        '
        Me.TEc2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TEc2.Location = New System.Drawing.Point(82, 188)
        Me.TEc2.Name = "TEc2"
        Me.TEc2.Size = New System.Drawing.Size(92, 19)
        Me.TEc2.TabIndex = 15
        '
        'TEb2
        '
        Me.TEb2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TEb2.Location = New System.Drawing.Point(82, 162)
        Me.TEb2.Name = "TEb2"
        Me.TEb2.Size = New System.Drawing.Size(92, 19)
        Me.TEb2.TabIndex = 14
        '
        'TEa2
        '
        Me.TEa2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TEa2.Location = New System.Drawing.Point(82, 138)
        Me.TEa2.Name = "TEa2"
        Me.TEa2.Size = New System.Drawing.Size(92, 19)
        Me.TEa2.TabIndex = 13
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(65, 191)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 12)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "c"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(65, 165)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(11, 12)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "b"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(65, 141)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(11, 12)
        Me.Label32.TabIndex = 20
        Me.Label32.Text = "a"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(18, 120)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(159, 12)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = " 直線2 ax+by+c=0のa, b, cの値"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button7)
        Me.GroupBox7.Controls.Add(Me.TFA)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.Button6)
        Me.GroupBox7.Location = New System.Drawing.Point(424, 310)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 80)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "多角形領域の面積"
        '
        'TFA
        '
        Me.TFA.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TFA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TFA.Location = New System.Drawing.Point(85, 51)
        Me.TFA.Name = "TFA"
        Me.TFA.ReadOnly = True
        Me.TFA.Size = New System.Drawing.Size(92, 19)
        Me.TFA.TabIndex = 10
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(21, 54)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(29, 12)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "結果"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(20, 22)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(86, 23)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "領域読み込み"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(112, 22)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(62, 23)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "計算"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'OFD
        '
        Me.OFD.FileName = "OpenFileDialog1"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TGY)
        Me.GroupBox8.Controls.Add(Me.TGX)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.Button8)
        Me.GroupBox8.Controls.Add(Me.TGA)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Button9)
        Me.GroupBox8.Location = New System.Drawing.Point(424, 396)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(200, 149)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "点の領域内外の判定"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(20, 98)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "計算"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TGA
        '
        Me.TGA.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TGA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TGA.Location = New System.Drawing.Point(85, 124)
        Me.TGA.Name = "TGA"
        Me.TGA.ReadOnly = True
        Me.TGA.Size = New System.Drawing.Size(92, 19)
        Me.TGA.TabIndex = 10
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(21, 127)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 12)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "結果"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(20, 22)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(86, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "領域読み込み"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TGY
        '
        Me.TGY.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TGY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TGY.Location = New System.Drawing.Point(85, 76)
        Me.TGY.Name = "TGY"
        Me.TGY.Size = New System.Drawing.Size(92, 19)
        Me.TGY.TabIndex = 10
        '
        'TGX
        '
        Me.TGX.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TGX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TGX.Location = New System.Drawing.Point(85, 52)
        Me.TGX.Name = "TGX"
        Me.TGX.Size = New System.Drawing.Size(92, 19)
        Me.TGX.TabIndex = 9
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(21, 79)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(52, 12)
        Me.Label40.TabIndex = 25
        Me.Label40.Text = "点 Y座標"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(21, 55)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(52, 12)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "点 X座標"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.THY2)
        Me.GroupBox9.Controls.Add(Me.THX2)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.THR)
        Me.GroupBox9.Controls.Add(Me.THY)
        Me.GroupBox9.Controls.Add(Me.THX)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.Label45)
        Me.GroupBox9.Controls.Add(Me.THY1)
        Me.GroupBox9.Controls.Add(Me.THX1)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.Controls.Add(Me.Button10)
        Me.GroupBox9.Controls.Add(Me.THc)
        Me.GroupBox9.Controls.Add(Me.THb)
        Me.GroupBox9.Controls.Add(Me.THa)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.Label50)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Location = New System.Drawing.Point(630, 12)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(200, 343)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "円と直線の交点を求める"
        '
        'THR
        '
        Me.THR.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THR.Location = New System.Drawing.Point(82, 188)
        Me.THR.Name = "THR"
        Me.THR.Size = New System.Drawing.Size(92, 19)
        Me.THR.TabIndex = 15
        '
        'THY
        '
        Me.THY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THY.Location = New System.Drawing.Point(82, 162)
        Me.THY.Name = "THY"
        Me.THY.Size = New System.Drawing.Size(92, 19)
        Me.THY.TabIndex = 14
        '
        'THX
        '
        Me.THX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THX.Location = New System.Drawing.Point(82, 138)
        Me.THX.Name = "THX"
        Me.THX.Size = New System.Drawing.Size(92, 19)
        Me.THX.TabIndex = 13
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(48, 191)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 12)
        Me.Label42.TabIndex = 22
        Me.Label42.Text = "半径"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(65, 165)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(12, 12)
        Me.Label43.TabIndex = 21
        Me.Label43.Text = "Y"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(65, 141)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(12, 12)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "X"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(18, 120)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(111, 12)
        Me.Label45.TabIndex = 19
        Me.Label45.Text = " 円の中心座標と半径"
        '
        'THY1
        '
        Me.THY1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.THY1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THY1.Location = New System.Drawing.Point(82, 266)
        Me.THY1.Name = "THY1"
        Me.THY1.ReadOnly = True
        Me.THY1.Size = New System.Drawing.Size(92, 19)
        Me.THY1.TabIndex = 18
        '
        'THX1
        '
        Me.THX1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.THX1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THX1.Location = New System.Drawing.Point(82, 242)
        Me.THX1.Name = "THX1"
        Me.THX1.ReadOnly = True
        Me.THX1.Size = New System.Drawing.Size(92, 19)
        Me.THX1.TabIndex = 17
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(8, 269)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 12)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "交点1 Y座標"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(8, 245)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(70, 12)
        Me.Label47.TabIndex = 16
        Me.Label47.Text = "交点1 X座標"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(20, 213)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "計算"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'THc
        '
        Me.THc.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THc.Location = New System.Drawing.Point(82, 92)
        Me.THc.Name = "THc"
        Me.THc.Size = New System.Drawing.Size(92, 19)
        Me.THc.TabIndex = 12
        '
        'THb
        '
        Me.THb.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THb.Location = New System.Drawing.Point(82, 66)
        Me.THb.Name = "THb"
        Me.THb.Size = New System.Drawing.Size(92, 19)
        Me.THb.TabIndex = 11
        '
        'THa
        '
        Me.THa.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THa.Location = New System.Drawing.Point(82, 42)
        Me.THa.Name = "THa"
        Me.THa.Size = New System.Drawing.Size(92, 19)
        Me.THa.TabIndex = 10
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(65, 95)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(11, 12)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "c"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(65, 69)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(11, 12)
        Me.Label49.TabIndex = 8
        Me.Label49.Text = "b"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(65, 45)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(11, 12)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = "a"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(18, 24)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(159, 12)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = " 直線1 ax+by+c=0のa, b, cの値"
        '
        'THY2
        '
        Me.THY2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.THY2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THY2.Location = New System.Drawing.Point(82, 318)
        Me.THY2.Name = "THY2"
        Me.THY2.ReadOnly = True
        Me.THY2.Size = New System.Drawing.Size(92, 19)
        Me.THY2.TabIndex = 26
        '
        'THX2
        '
        Me.THX2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.THX2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.THX2.Location = New System.Drawing.Point(82, 294)
        Me.THX2.Name = "THX2"
        Me.THX2.ReadOnly = True
        Me.THX2.Size = New System.Drawing.Size(92, 19)
        Me.THX2.TabIndex = 25
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(8, 321)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(70, 12)
        Me.Label52.TabIndex = 24
        Me.Label52.Text = "交点2 Y座標"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(8, 297)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(70, 12)
        Me.Label53.TabIndex = 23
        Me.Label53.Text = "交点2 X座標"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TICR)
        Me.GroupBox10.Controls.Add(Me.TICY)
        Me.GroupBox10.Controls.Add(Me.TICX)
        Me.GroupBox10.Controls.Add(Me.Label57)
        Me.GroupBox10.Controls.Add(Me.Label58)
        Me.GroupBox10.Controls.Add(Me.Label59)
        Me.GroupBox10.Controls.Add(Me.Label60)
        Me.GroupBox10.Controls.Add(Me.TIY)
        Me.GroupBox10.Controls.Add(Me.TIX)
        Me.GroupBox10.Controls.Add(Me.Label54)
        Me.GroupBox10.Controls.Add(Me.Label55)
        Me.GroupBox10.Controls.Add(Me.Button11)
        Me.GroupBox10.Controls.Add(Me.TICA)
        Me.GroupBox10.Controls.Add(Me.Label56)
        Me.GroupBox10.Location = New System.Drawing.Point(631, 361)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(200, 184)
        Me.GroupBox10.TabIndex = 8
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "円が点を含むか判定"
        '
        'TIY
        '
        Me.TIY.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TIY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TIY.Location = New System.Drawing.Point(81, 42)
        Me.TIY.Name = "TIY"
        Me.TIY.Size = New System.Drawing.Size(92, 19)
        Me.TIY.TabIndex = 10
        '
        'TIX
        '
        Me.TIX.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TIX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TIX.Location = New System.Drawing.Point(81, 18)
        Me.TIX.Name = "TIX"
        Me.TIX.Size = New System.Drawing.Size(92, 19)
        Me.TIX.TabIndex = 9
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(17, 45)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 12)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "点 Y座標"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(17, 21)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(52, 12)
        Me.Label55.TabIndex = 24
        Me.Label55.Text = "点 X座標"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(9, 155)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 14
        Me.Button11.Text = "計算"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TICA
        '
        Me.TICA.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TICA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TICA.Location = New System.Drawing.Point(125, 159)
        Me.TICA.Name = "TICA"
        Me.TICA.ReadOnly = True
        Me.TICA.Size = New System.Drawing.Size(51, 19)
        Me.TICA.TabIndex = 10
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(90, 162)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(29, 12)
        Me.Label56.TabIndex = 9
        Me.Label56.Text = "結果"
        '
        'TICR
        '
        Me.TICR.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TICR.Location = New System.Drawing.Point(81, 132)
        Me.TICR.Name = "TICR"
        Me.TICR.Size = New System.Drawing.Size(92, 19)
        Me.TICR.TabIndex = 13
        '
        'TICY
        '
        Me.TICY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TICY.Location = New System.Drawing.Point(81, 106)
        Me.TICY.Name = "TICY"
        Me.TICY.Size = New System.Drawing.Size(92, 19)
        Me.TICY.TabIndex = 12
        '
        'TICX
        '
        Me.TICX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TICX.Location = New System.Drawing.Point(81, 82)
        Me.TICX.Name = "TICX"
        Me.TICX.Size = New System.Drawing.Size(92, 19)
        Me.TICX.TabIndex = 11
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(47, 135)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 12)
        Me.Label57.TabIndex = 32
        Me.Label57.Text = "半径"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(64, 109)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(12, 12)
        Me.Label58.TabIndex = 31
        Me.Label58.Text = "Y"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(64, 85)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(12, 12)
        Me.Label59.TabIndex = 30
        Me.Label59.Text = "X"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(17, 64)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(111, 12)
        Me.Label60.TabIndex = 29
        Me.Label60.Text = " 円の中心座標と半径"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(843, 555)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MathLib使用サンプル(入力データが数値かどうかのチェックは行っていません)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TRslt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TY2 As System.Windows.Forms.TextBox
    Friend WithEvents TX2 As System.Windows.Forms.TextBox
    Friend WithEvents TY1 As System.Windows.Forms.TextBox
    Friend WithEvents TX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TNY As System.Windows.Forms.TextBox
    Friend WithEvents TNX As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TDist As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Tc As System.Windows.Forms.TextBox
    Friend WithEvents Tb As System.Windows.Forms.TextBox
    Friend WithEvents Ta As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TPY As System.Windows.Forms.TextBox
    Friend WithEvents TPX As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TCc As System.Windows.Forms.TextBox
    Friend WithEvents TCb As System.Windows.Forms.TextBox
    Friend WithEvents TCa As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TCY2 As System.Windows.Forms.TextBox
    Friend WithEvents TCX2 As System.Windows.Forms.TextBox
    Friend WithEvents TCY1 As System.Windows.Forms.TextBox
    Friend WithEvents TCX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Seed As System.Windows.Forms.TextBox
    Friend WithEvents RBY As System.Windows.Forms.RadioButton
    Friend WithEvents RBX As System.Windows.Forms.RadioButton
    Friend WithEvents TDRslt As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TDY2 As System.Windows.Forms.TextBox
    Friend WithEvents TDX2 As System.Windows.Forms.TextBox
    Friend WithEvents TDY1 As System.Windows.Forms.TextBox
    Friend WithEvents TDX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TEc2 As System.Windows.Forms.TextBox
    Friend WithEvents TEb2 As System.Windows.Forms.TextBox
    Friend WithEvents TEa2 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TEY As System.Windows.Forms.TextBox
    Friend WithEvents TEX As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TEc1 As System.Windows.Forms.TextBox
    Friend WithEvents TEb1 As System.Windows.Forms.TextBox
    Friend WithEvents TEa1 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TFA As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TGY As System.Windows.Forms.TextBox
    Friend WithEvents TGX As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TGA As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents THR As System.Windows.Forms.TextBox
    Friend WithEvents THY As System.Windows.Forms.TextBox
    Friend WithEvents THX As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents THY1 As System.Windows.Forms.TextBox
    Friend WithEvents THX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents THc As System.Windows.Forms.TextBox
    Friend WithEvents THb As System.Windows.Forms.TextBox
    Friend WithEvents THa As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents THY2 As System.Windows.Forms.TextBox
    Friend WithEvents THX2 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TICR As System.Windows.Forms.TextBox
    Friend WithEvents TICY As System.Windows.Forms.TextBox
    Friend WithEvents TICX As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TIY As System.Windows.Forms.TextBox
    Friend WithEvents TIX As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TICA As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label

End Class
