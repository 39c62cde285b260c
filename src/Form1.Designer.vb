<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        ScaleL = New TextBox()
        ScaleY = New TextBox()
        Label4 = New Label()
        DensityM = New TextBox()
        Label6 = New Label()
        DensityP = New TextBox()
        Label7 = New Label()
        Button1 = New Button()
        Button2 = New Button()
        Label8 = New Label()
        Label9 = New Label()
        RatioV = New TextBox()
        RatioT = New TextBox()
        Label10 = New Label()
        RatioA = New TextBox()
        Label11 = New Label()
        RatioS = New TextBox()
        Label12 = New Label()
        RatioE = New TextBox()
        Label13 = New Label()
        RatioM = New TextBox()
        Label14 = New Label()
        RatioP = New TextBox()
        Label15 = New Label()
        RatioF = New TextBox()
        Label16 = New Label()
        RatioN = New TextBox()
        Label17 = New Label()
        RatioW = New TextBox()
        Label18 = New Label()
        RatioQ = New TextBox()
        Label19 = New Label()
        SuspendLayout()
        ' Label1
        Label1.AutoSize = True
        Label1.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Label1.Location = New Point(119, -1)
        Label1.Margin = New Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(301, 15)
        Label1.TabIndex = 0
        Label1.Text = "Froude相似律    mitadex  2022/06/17  2026/01/05更新"
        ' Label2
        Label2.AutoSize = True
        Label2.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Label2.Location = New Point(100, 35)
        Label2.Margin = New Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(65, 15)
        Label2.TabIndex = 1
        Label2.Text = "1 輸入條件"
        ' Label3
        Label3.AutoSize = True
        Label3.Location = New Point(25, 65)
        Label3.Margin = New Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New Size(113, 15)
        Label3.TabIndex = 2
        Label3.Text = "水平縮尺 1/Lscale="
        ' ScaleL
        ScaleL.BackColor = SystemColors.Info
        ScaleL.Location = New Point(140, 60)
        ScaleL.Margin = New Padding(2)
        ScaleL.Name = "ScaleL"
        ScaleL.Size = New Size(43, 23)
        ScaleL.TabIndex = 3
        ' ScaleY
        ScaleY.BackColor = SystemColors.Info
        ScaleY.Location = New Point(140, 89)
        ScaleY.Margin = New Padding(2)
        ScaleY.Name = "ScaleY"
        ScaleY.Size = New Size(43, 23)
        ScaleY.TabIndex = 5
        ' Label4
        Label4.AutoSize = True
        Label4.Location = New Point(25, 94)
        Label4.Margin = New Padding(2, 0, 2, 0)
        Label4.Name = "Label4"
        Label4.Size = New Size(114, 15)
        Label4.TabIndex = 4
        Label4.Text = "垂直縮尺 1/Yscale="
        ' DensityM
        DensityM.BackColor = SystemColors.Info
        DensityM.Location = New Point(141, 153)
        DensityM.Margin = New Padding(2)
        DensityM.Name = "DensityM"
        DensityM.Size = New Size(42, 23)
        DensityM.TabIndex = 11
        DensityM.Text = "1.01"
        ' Label6
        Label6.AutoSize = True
        Label6.Location = New Point(5, 155)
        Label6.Margin = New Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New Size(139, 15)
        Label6.TabIndex = 10
        Label6.Text = "模型密度ρm(kN/m^3)="
        ' DensityP
        DensityP.BackColor = SystemColors.Info
        DensityP.Location = New Point(141, 123)
        DensityP.Margin = New Padding(2)
        DensityP.Name = "DensityP"
        DensityP.Size = New Size(42, 23)
        DensityP.TabIndex = 9
        DensityP.Text = "1.01"
        ' Label7
        Label7.AutoSize = True
        Label7.Location = New Point(8, 125)
        Label7.Margin = New Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(136, 15)
        Label7.TabIndex = 8
        Label7.Text = "原型密度ρp(kN/m^3)="
        ' Button1
        Button1.BackColor = SystemColors.ActiveCaption
        Button1.Location = New Point(112, 198)
        Button1.Margin = New Padding(2)
        Button1.Name = "Button1"
        Button1.Size = New Size(71, 22)
        Button1.TabIndex = 12
        Button1.Text = "2  計  算"
        Button1.UseVisualStyleBackColor = False
        ' Button2
        Button2.BackColor = SystemColors.ActiveCaption
        Button2.Location = New Point(13, 198)
        Button2.Margin = New Padding(2)
        Button2.Name = "Button2"
        Button2.Size = New Size(71, 22)
        Button2.TabIndex = 13
        Button2.Text = "重新輸入"
        Button2.UseVisualStyleBackColor = False
        ' Label8
        Label8.AutoSize = True
        Label8.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Label8.Location = New Point(377, 29)
        Label8.Margin = New Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New Size(43, 15)
        Label8.TabIndex = 14
        Label8.Text = "縮  尺  "
        ' Label9
        Label9.AutoSize = True
        Label9.Location = New Point(206, 65)
        Label9.Margin = New Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New Size(88, 15)
        Label9.TabIndex = 15
        Label9.Text = "速度縮尺比Vr="
        ' RatioV
        RatioV.BackColor = SystemColors.Window
        RatioV.Location = New Point(292, 60)
        RatioV.Margin = New Padding(2)
        RatioV.Name = "RatioV"
        RatioV.Size = New Size(85, 23)
        RatioV.TabIndex = 16
        ' RatioT
        RatioT.BackColor = SystemColors.Window
        RatioT.Location = New Point(292, 89)
        RatioT.Margin = New Padding(2)
        RatioT.Name = "RatioT"
        RatioT.Size = New Size(85, 23)
        RatioT.TabIndex = 18
        ' Label10
        Label10.AutoSize = True
        Label10.Location = New Point(206, 94)
        Label10.Margin = New Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New Size(87, 15)
        Label10.TabIndex = 17
        Label10.Text = "時間縮尺比Tr="
        ' RatioA
        RatioA.BackColor = SystemColors.Window
        RatioA.Location = New Point(293, 152)
        RatioA.Margin = New Padding(2)
        RatioA.Name = "RatioA"
        RatioA.Size = New Size(85, 23)
        RatioA.TabIndex = 20
        ' Label11
        Label11.AutoSize = True
        Label11.Location = New Point(194, 155)
        Label11.Margin = New Padding(2, 0, 2, 0)
        Label11.Name = "Label11"
        Label11.Size = New Size(99, 15)
        Label11.TabIndex = 19
        Label11.Text = "加速度縮尺比ar="
        ' RatioS
        RatioS.BackColor = SystemColors.Window
        RatioS.Location = New Point(293, 183)
        RatioS.Margin = New Padding(2)
        RatioS.Name = "RatioS"
        RatioS.Size = New Size(85, 23)
        RatioS.TabIndex = 22
        ' Label12
        Label12.AutoSize = True
        Label12.Location = New Point(207, 188)
        Label12.Margin = New Padding(2, 0, 2, 0)
        Label12.Name = "Label12"
        Label12.Size = New Size(87, 15)
        Label12.TabIndex = 21
        Label12.Text = "質量縮尺比Sr="
        ' RatioE
        RatioE.BackColor = SystemColors.Window
        RatioE.Location = New Point(491, 116)
        RatioE.Margin = New Padding(2)
        RatioE.Name = "RatioE"
        RatioE.Size = New Size(87, 23)
        RatioE.TabIndex = 30
        ' Label13
        Label13.AutoSize = True
        Label13.Location = New Point(405, 121)
        Label13.Margin = New Padding(2, 0, 2, 0)
        Label13.Name = "Label13"
        Label13.Size = New Size(87, 15)
        Label13.TabIndex = 29
        Label13.Text = "能量縮尺比Er="
        ' RatioM
        RatioM.BackColor = SystemColors.Window
        RatioM.Location = New Point(491, 85)
        RatioM.Margin = New Padding(2)
        RatioM.Name = "RatioM"
        RatioM.Size = New Size(87, 23)
        RatioM.TabIndex = 28
        ' Label14
        Label14.AutoSize = True
        Label14.Location = New Point(405, 89)
        Label14.Margin = New Padding(2, 0, 2, 0)
        Label14.Name = "Label14"
        Label14.Size = New Size(92, 15)
        Label14.TabIndex = 27
        Label14.Text = "動量縮尺比Mr="
        ' RatioP
        RatioP.BackColor = SystemColors.Window
        RatioP.Location = New Point(491, 55)
        RatioP.Margin = New Padding(2)
        RatioP.Name = "RatioP"
        RatioP.Size = New Size(87, 23)
        RatioP.TabIndex = 26
        ' Label15
        Label15.AutoSize = True
        Label15.Location = New Point(405, 60)
        Label15.Margin = New Padding(2, 0, 2, 0)
        Label15.Name = "Label15"
        Label15.Size = New Size(87, 15)
        Label15.TabIndex = 25
        Label15.Text = "壓力縮尺比Pr="
        ' RatioF
        RatioF.BackColor = SystemColors.Window
        RatioF.Location = New Point(293, 213)
        RatioF.Margin = New Padding(2)
        RatioF.Name = "RatioF"
        RatioF.Size = New Size(85, 23)
        RatioF.TabIndex = 24
        ' Label16
        Label16.AutoSize = True
        Label16.Location = New Point(218, 215)
        Label16.Margin = New Padding(2, 0, 2, 0)
        Label16.Name = "Label16"
        Label16.Size = New Size(74, 15)
        Label16.TabIndex = 23
        Label16.Text = "力縮尺比Fr="
        ' RatioN
        RatioN.BackColor = SystemColors.Window
        RatioN.Location = New Point(491, 177)
        RatioN.Margin = New Padding(2)
        RatioN.Name = "RatioN"
        RatioN.Size = New Size(87, 23)
        RatioN.TabIndex = 34
        ' Label17
        Label17.AutoSize = True
        Label17.Location = New Point(384, 177)
        Label17.Margin = New Padding(2, 0, 2, 0)
        Label17.Name = "Label17"
        Label17.Size = New Size(106, 30)
        Label17.TabIndex = 33
        Label17.Text = "Manning粗度係數" & vbCrLf & "             縮尺比Nr="
        ' RatioW
        RatioW.BackColor = SystemColors.Window
        RatioW.Location = New Point(491, 144)
        RatioW.Margin = New Padding(2)
        RatioW.Name = "RatioW"
        RatioW.Size = New Size(87, 23)
        RatioW.TabIndex = 32
        ' Label18
        Label18.AutoSize = True
        Label18.Location = New Point(410, 149)
        Label18.Margin = New Padding(2, 0, 2, 0)
        Label18.Name = "Label18"
        Label18.Size = New Size(80, 15)
        Label18.TabIndex = 31
        Label18.Text = "功縮尺比Wr="
        ' RatioQ
        RatioQ.BackColor = SystemColors.Window
        RatioQ.Location = New Point(292, 121)
        RatioQ.Margin = New Padding(2)
        RatioQ.Name = "RatioQ"
        RatioQ.Size = New Size(85, 23)
        RatioQ.TabIndex = 36
        ' Label19
        Label19.AutoSize = True
        Label19.Location = New Point(206, 126)
        Label19.Margin = New Padding(2, 0, 2, 0)
        Label19.Name = "Label19"
        Label19.Size = New Size(90, 15)
        Label19.TabIndex = 35
        Label19.Text = "流量縮尺比Qr="
        ' Form1
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        ClientSize = New Size(595, 249)
        Controls.Add(RatioQ)
        Controls.Add(Label19)
        Controls.Add(RatioN)
        Controls.Add(Label17)
        Controls.Add(RatioW)
        Controls.Add(Label18)
        Controls.Add(RatioE)
        Controls.Add(Label13)
        Controls.Add(RatioM)
        Controls.Add(Label14)
        Controls.Add(RatioP)
        Controls.Add(Label15)
        Controls.Add(RatioF)
        Controls.Add(Label16)
        Controls.Add(RatioS)
        Controls.Add(Label12)
        Controls.Add(RatioA)
        Controls.Add(Label11)
        Controls.Add(RatioT)
        Controls.Add(Label10)
        Controls.Add(RatioV)
        Controls.Add(Label9)
        Controls.Add(Label8)
        Controls.Add(Button2)
        Controls.Add(Button1)
        Controls.Add(DensityM)
        Controls.Add(Label6)
        Controls.Add(DensityP)
        Controls.Add(Label7)
        Controls.Add(ScaleY)
        Controls.Add(Label4)
        Controls.Add(ScaleL)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Margin = New Padding(2)
        Name = "Form1"
        Text = "Form1"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ScaleL As TextBox
    Friend WithEvents ScaleY As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents DensityM As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents DensityP As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents RatioV As TextBox
    Friend WithEvents RatioT As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents RatioA As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents RatioS As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents RatioE As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents RatioM As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents RatioP As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents RatioF As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents RatioN As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents RatioW As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents RatioQ As TextBox
    Friend WithEvents Label19 As Label

End Class
