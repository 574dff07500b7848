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
        Label1 = New Label()
        Label4 = New Label()
        Label6 = New Label()
        Wheight = New TextBox()
        Label7 = New Label()
        Period = New TextBox()
        Label10 = New Label()
        Diameter = New TextBox()
        Button1 = New Button()
        Button2 = New Button()
        Label2 = New Label()
        MaxL = New TextBox()
        Label17 = New Label()
        Label5 = New Label()
        Depth = New TextBox()
        Label18 = New Label()
        NumH = New TextBox()
        Label11 = New Label()
        NumT = New TextBox()
        Label12 = New Label()
        Length = New TextBox()
        SuspendLayout()
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Microsoft JhengHei UI", 11F, FontStyle.Bold)
        Label1.Location = New Point(46, 9)
        Label1.Margin = New Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(246, 38)
        Label1.TabIndex = 0
        Label1.Text = "作用於小口徑圓柱側向波力   mitadex" & vbCrLf & " 2022/06/01  2026/01/03更新"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(79, 71)
        Label4.Margin = New Padding(2, 0, 2, 0)
        Label4.Name = "Label4"
        Label4.Size = New Size(55, 15)
        Label4.TabIndex = 6
        Label4.Text = "波浪條件"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(17, 125)
        Label6.Margin = New Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New Size(83, 15)
        Label6.TabIndex = 9
        Label6.Text = "入射波高(m)="
        ' 
        ' Wheight
        ' 
        Wheight.BackColor = SystemColors.Info
        Wheight.Location = New Point(105, 122)
        Wheight.Margin = New Padding(2, 2, 2, 2)
        Wheight.Name = "Wheight"
        Wheight.Size = New Size(36, 23)
        Wheight.TabIndex = 10
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(17, 160)
        Label7.Margin = New Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(84, 15)
        Label7.TabIndex = 11
        Label7.Text = "入射週期(秒)="
        ' 
        ' Period
        ' 
        Period.BackColor = SystemColors.Info
        Period.Location = New Point(105, 154)
        Period.Margin = New Padding(2, 2, 2, 2)
        Period.Name = "Period"
        Period.Size = New Size(36, 23)
        Period.TabIndex = 12
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Location = New Point(10, 191)
        Label10.Margin = New Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New Size(92, 15)
        Label10.TabIndex = 17
        Label10.Text = "圓柱直徑(m)D="
        ' 
        ' Diameter
        ' 
        Diameter.BackColor = SystemColors.Info
        Diameter.Location = New Point(105, 188)
        Diameter.Margin = New Padding(2, 2, 2, 2)
        Diameter.Name = "Diameter"
        Diameter.Size = New Size(36, 23)
        Diameter.TabIndex = 18
        ' 
        ' Button1
        ' 
        Button1.BackColor = SystemColors.ActiveCaption
        Button1.Location = New Point(179, 170)
        Button1.Margin = New Padding(2, 2, 2, 2)
        Button1.Name = "Button1"
        Button1.Size = New Size(71, 22)
        Button1.TabIndex = 20
        Button1.Text = "確    定"
        Button1.UseVisualStyleBackColor = False
        ' 
        ' Button2
        ' 
        Button2.BackColor = SystemColors.ActiveCaption
        Button2.Location = New Point(179, 212)
        Button2.Margin = New Padding(2, 2, 2, 2)
        Button2.Name = "Button2"
        Button2.Size = New Size(71, 22)
        Button2.TabIndex = 21
        Button2.Text = "重新輸入"
        Button2.UseVisualStyleBackColor = False
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(213, 71)
        Label2.Margin = New Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(55, 15)
        Label2.TabIndex = 28
        Label2.Text = "計算結果"
        ' 
        ' MaxL
        ' 
        MaxL.BackColor = SystemColors.Window
        MaxL.Location = New Point(260, 98)
        MaxL.Margin = New Padding(2, 2, 2, 2)
        MaxL.Name = "MaxL"
        MaxL.Size = New Size(59, 23)
        MaxL.TabIndex = 37
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Label17.Location = New Point(155, 98)
        Label17.Margin = New Padding(2, 0, 2, 0)
        Label17.Name = "Label17"
        Label17.Size = New Size(101, 15)
        Label17.TabIndex = 36
        Label17.Text = "最大側波力(kN)="
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(17, 96)
        Label5.Margin = New Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New Size(83, 15)
        Label5.TabIndex = 54
        Label5.Text = "海域水深(m)="
        ' 
        ' Depth
        ' 
        Depth.BackColor = SystemColors.Info
        Depth.Location = New Point(104, 96)
        Depth.Margin = New Padding(2, 2, 2, 2)
        Depth.Name = "Depth"
        Depth.Size = New Size(38, 23)
        Depth.TabIndex = 55
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.Location = New Point(25, 224)
        Label18.Margin = New Padding(2, 0, 2, 0)
        Label18.Name = "Label18"
        Label18.Size = New Size(76, 15)
        Label18.TabIndex = 60
        Label18.Text = "水深分割數="
        ' 
        ' NumH
        ' 
        NumH.BackColor = SystemColors.Info
        NumH.Location = New Point(105, 221)
        NumH.Margin = New Padding(2, 2, 2, 2)
        NumH.Name = "NumH"
        NumH.Size = New Size(38, 23)
        NumH.TabIndex = 61
        NumH.Text = "10"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New Point(25, 251)
        Label11.Margin = New Padding(2, 0, 2, 0)
        Label11.Name = "Label11"
        Label11.Size = New Size(76, 15)
        Label11.TabIndex = 62
        Label11.Text = "時間分割數="
        ' 
        ' NumT
        ' 
        NumT.BackColor = SystemColors.Info
        NumT.Location = New Point(107, 250)
        NumT.Margin = New Padding(2, 2, 2, 2)
        NumT.Name = "NumT"
        NumT.Size = New Size(36, 23)
        NumT.TabIndex = 63
        NumT.Text = "36"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(189, 127)
        Label12.Margin = New Padding(2, 0, 2, 0)
        Label12.Name = "Label12"
        Label12.Size = New Size(65, 15)
        Label12.TabIndex = 64
        Label12.Text = "波長(m)L="
        ' 
        ' Length
        ' 
        Length.Location = New Point(261, 125)
        Length.Margin = New Padding(2, 2, 2, 2)
        Length.Name = "Length"
        Length.Size = New Size(58, 23)
        Length.TabIndex = 65
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(397, 334)
        Controls.Add(Length)
        Controls.Add(Label12)
        Controls.Add(NumT)
        Controls.Add(Label11)
        Controls.Add(NumH)
        Controls.Add(Label18)
        Controls.Add(Depth)
        Controls.Add(Label5)
        Controls.Add(MaxL)
        Controls.Add(Label17)
        Controls.Add(Label2)
        Controls.Add(Button2)
        Controls.Add(Button1)
        Controls.Add(Diameter)
        Controls.Add(Label10)
        Controls.Add(Period)
        Controls.Add(Label7)
        Controls.Add(Wheight)
        Controls.Add(Label6)
        Controls.Add(Label4)
        Controls.Add(Label1)
        Margin = New Padding(2, 2, 2, 2)
        Name = "Form1"
        Text = "Form1"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Wheight As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Period As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Diameter As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents MaxL As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Depth As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents NumH As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents NumT As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Length As TextBox

End Class
