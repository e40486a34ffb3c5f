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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TotalForce1 = New System.Windows.Forms.TextBox()
        Me.ActD1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PressureV1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PressurH1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Diameter = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Width = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Depth1 = New System.Windows.Forms.TextBox()
        Me.Depth2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Angle1 = New System.Windows.Forms.TextBox()
        Me.Totalpressure1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Distance1 = New System.Windows.Forms.TextBox()
        Me.Distance2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Angle2 = New System.Windows.Forms.TextBox()
        Me.Totalpressure2 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PressureV2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PressurH2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ActD2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TotalForce2 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Totalpressure = New System.Windows.Forms.TextBox()
        Me.Angle = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Distance = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label1.Location = New System.Drawing.Point(343, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(378, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "作用於圓筒閘門靜水壓   mitadex   2022/06/13"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(400, 44)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(508, 239)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Button2.Location = New System.Drawing.Point(272, 126)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 34)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label3.Location = New System.Drawing.Point(75, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 23)
        Me.Label3.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(420, 296)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "計算結果"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(90, 370)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(254, 23)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "垂直分壓作用點a1(kN/m^3)="
        '
        'TotalForce1
        '
        Me.TotalForce1.Location = New System.Drawing.Point(350, 367)
        Me.TotalForce1.Name = "TotalForce1"
        Me.TotalForce1.Size = New System.Drawing.Size(86, 30)
        Me.TotalForce1.TabIndex = 10
        '
        'ActD1
        '
        Me.ActD1.Location = New System.Drawing.Point(352, 410)
        Me.ActD1.Name = "ActD1"
        Me.ActD1.Size = New System.Drawing.Size(86, 30)
        Me.ActD1.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(117, 413)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(229, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "水平分壓作用水深Hx1(m)="
        '
        'PressureV1
        '
        Me.PressureV1.Location = New System.Drawing.Point(352, 454)
        Me.PressureV1.Name = "PressureV1"
        Me.PressureV1.Size = New System.Drawing.Size(86, 30)
        Me.PressureV1.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(136, 461)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(210, 23)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "垂直分壓(kN/m^2)Pv1="
        '
        'PressurH1
        '
        Me.PressurH1.Location = New System.Drawing.Point(352, 498)
        Me.PressurH1.Name = "PressurH1"
        Me.PressurH1.Size = New System.Drawing.Size(86, 30)
        Me.PressurH1.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(136, 505)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(212, 23)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "水平分壓(kN/m^2)Ph1="
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Desktop
        Me.Button4.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Button4.Location = New System.Drawing.Point(272, 73)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 34)
        Me.Button4.TabIndex = 67
        Me.Button4.Text = "2  計   算"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(244, 23)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "1    輸入圓筒直徑,筒寬及水深"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(174, 23)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "圓筒閘門直徑D(m)="
        '
        'Diameter
        '
        Me.Diameter.BackColor = System.Drawing.SystemColors.Info
        Me.Diameter.Location = New System.Drawing.Point(185, 76)
        Me.Diameter.Name = "Diameter"
        Me.Diameter.Size = New System.Drawing.Size(71, 30)
        Me.Diameter.TabIndex = 70
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(67, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 23)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "圓筒寬B(m)="
        '
        'Width
        '
        Me.Width.BackColor = System.Drawing.SystemColors.Info
        Me.Width.Location = New System.Drawing.Point(186, 123)
        Me.Width.Name = "Width"
        Me.Width.Size = New System.Drawing.Size(70, 30)
        Me.Width.TabIndex = 72
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 23)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "上游側水深H1(m)="
        '
        'Depth1
        '
        Me.Depth1.BackColor = System.Drawing.SystemColors.Info
        Me.Depth1.Location = New System.Drawing.Point(185, 172)
        Me.Depth1.Name = "Depth1"
        Me.Depth1.Size = New System.Drawing.Size(70, 30)
        Me.Depth1.TabIndex = 74
        '
        'Depth2
        '
        Me.Depth2.BackColor = System.Drawing.SystemColors.Info
        Me.Depth2.Location = New System.Drawing.Point(185, 222)
        Me.Depth2.Name = "Depth2"
        Me.Depth2.Size = New System.Drawing.Size(70, 30)
        Me.Depth2.TabIndex = 76
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 222)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 23)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "下游側水深H2(m)="
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(244, 334)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 23)
        Me.Label13.TabIndex = 77
        Me.Label13.Text = "上 游 側"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(593, 334)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 23)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "下 游 側"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(171, 546)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(173, 23)
        Me.Label15.TabIndex = 79
        Me.Label15.Text = "作用角度beta1(。)="
        '
        'Angle1
        '
        Me.Angle1.Location = New System.Drawing.Point(352, 543)
        Me.Angle1.Name = "Angle1"
        Me.Angle1.Size = New System.Drawing.Size(86, 30)
        Me.Angle1.TabIndex = 81
        '
        'Totalpressure1
        '
        Me.Totalpressure1.Location = New System.Drawing.Point(352, 587)
        Me.Totalpressure1.Name = "Totalpressure1"
        Me.Totalpressure1.Size = New System.Drawing.Size(86, 30)
        Me.Totalpressure1.TabIndex = 80
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(210, 590)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(134, 23)
        Me.Label16.TabIndex = 82
        Me.Label16.Text = "上游總水壓P1="
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(124, 638)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(220, 23)
        Me.Label17.TabIndex = 83
        Me.Label17.Text = "上游水壓至水面距離Hp1="
        '
        'Distance1
        '
        Me.Distance1.Location = New System.Drawing.Point(352, 635)
        Me.Distance1.Name = "Distance1"
        Me.Distance1.Size = New System.Drawing.Size(86, 30)
        Me.Distance1.TabIndex = 84
        '
        'Distance2
        '
        Me.Distance2.Location = New System.Drawing.Point(724, 635)
        Me.Distance2.Name = "Distance2"
        Me.Distance2.Size = New System.Drawing.Size(86, 30)
        Me.Distance2.TabIndex = 98
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(496, 635)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 23)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "下游水壓至水面距離Hp2="
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(582, 590)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(134, 23)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "上游總水壓P2="
        '
        'Angle2
        '
        Me.Angle2.Location = New System.Drawing.Point(724, 543)
        Me.Angle2.Name = "Angle2"
        Me.Angle2.Size = New System.Drawing.Size(86, 30)
        Me.Angle2.TabIndex = 95
        '
        'Totalpressure2
        '
        Me.Totalpressure2.Location = New System.Drawing.Point(724, 587)
        Me.Totalpressure2.Name = "Totalpressure2"
        Me.Totalpressure2.Size = New System.Drawing.Size(86, 30)
        Me.Totalpressure2.TabIndex = 94
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(543, 546)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(173, 23)
        Me.Label20.TabIndex = 93
        Me.Label20.Text = "作用角度beta1(。)="
        '
        'PressureV2
        '
        Me.PressureV2.Location = New System.Drawing.Point(724, 454)
        Me.PressureV2.Name = "PressureV2"
        Me.PressureV2.Size = New System.Drawing.Size(86, 30)
        Me.PressureV2.TabIndex = 92
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(508, 461)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(210, 23)
        Me.Label21.TabIndex = 91
        Me.Label21.Text = "垂直分壓(kN/m^2)Pv2="
        '
        'PressurH2
        '
        Me.PressurH2.Location = New System.Drawing.Point(724, 498)
        Me.PressurH2.Name = "PressurH2"
        Me.PressurH2.Size = New System.Drawing.Size(86, 30)
        Me.PressurH2.TabIndex = 90
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(508, 505)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(212, 23)
        Me.Label22.TabIndex = 89
        Me.Label22.Text = "水平分壓(kN/m^2)Ph2="
        '
        'ActD2
        '
        Me.ActD2.Location = New System.Drawing.Point(724, 410)
        Me.ActD2.Name = "ActD2"
        Me.ActD2.Size = New System.Drawing.Size(86, 30)
        Me.ActD2.TabIndex = 88
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(489, 413)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(229, 23)
        Me.Label23.TabIndex = 87
        Me.Label23.Text = "水平分壓作用水深Hx2(m)="
        '
        'TotalForce2
        '
        Me.TotalForce2.Location = New System.Drawing.Point(722, 367)
        Me.TotalForce2.Name = "TotalForce2"
        Me.TotalForce2.Size = New System.Drawing.Size(86, 30)
        Me.TotalForce2.TabIndex = 86
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(462, 370)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(254, 23)
        Me.Label24.TabIndex = 85
        Me.Label24.Text = "垂直分壓作用點a2(kN/m^3)="
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(18, 695)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(173, 23)
        Me.Label25.TabIndex = 100
        Me.Label25.Text = "總水壓P(kN/m^3)="
        '
        'Totalpressure
        '
        Me.Totalpressure.Location = New System.Drawing.Point(197, 692)
        Me.Totalpressure.Name = "Totalpressure"
        Me.Totalpressure.Size = New System.Drawing.Size(86, 30)
        Me.Totalpressure.TabIndex = 99
        '
        'Angle
        '
        Me.Angle.Location = New System.Drawing.Point(543, 692)
        Me.Angle.Name = "Angle"
        Me.Angle.Size = New System.Drawing.Size(86, 30)
        Me.Angle.TabIndex = 102
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(321, 695)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(217, 23)
        Me.Label26.TabIndex = 101
        Me.Label26.Text = "總水壓作用角度beta(。)="
        '
        'Distance
        '
        Me.Distance.Location = New System.Drawing.Point(856, 695)
        Me.Distance.Name = "Distance"
        Me.Distance.Size = New System.Drawing.Size(86, 30)
        Me.Distance.TabIndex = 104
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(658, 695)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(192, 23)
        Me.Label27.TabIndex = 103
        Me.Label27.Text = "總水壓至水面距離Hp="
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 747)
        Me.Controls.Add(Me.Distance)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Angle)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Totalpressure)
        Me.Controls.Add(Me.Distance2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Angle2)
        Me.Controls.Add(Me.Totalpressure2)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PressureV2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PressurH2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ActD2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TotalForce2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Distance1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Angle1)
        Me.Controls.Add(Me.Totalpressure1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Depth2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Depth1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Width)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Diameter)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.PressureV1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PressurH1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ActD1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TotalForce1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TotalForce1 As TextBox
    Friend WithEvents ActD1 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents PressureV1 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents PressurH1 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Diameter As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Width As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Depth1 As TextBox
    Friend WithEvents Depth2 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Angle1 As TextBox
    Friend WithEvents Totalpressure1 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Distance1 As TextBox
    Friend WithEvents Distance2 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Angle2 As TextBox
    Friend WithEvents Totalpressure2 As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents PressureV2 As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents PressurH2 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents ActD2 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents TotalForce2 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Totalpressure As TextBox
    Friend WithEvents Angle As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Distance As TextBox
    Friend WithEvents Label27 As Label
End Class
