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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Depth = New System.Windows.Forms.TextBox()
        Me.Period = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Length = New System.Windows.Forms.TextBox()
        Me.Freq = New System.Windows.Forms.TextBox()
        Me.Velocity = New System.Windows.Forms.TextBox()
        Me.Group = New System.Windows.Forms.TextBox()
        Me.Group3 = New System.Windows.Forms.TextBox()
        Me.Velocity3 = New System.Windows.Forms.TextBox()
        Me.Freq3 = New System.Windows.Forms.TextBox()
        Me.Length3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Height = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(8, 205)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 31)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "確    定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 14.0!)
        Me.Label1.Location = New System.Drawing.Point(81, -1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(405, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "第3階近似Stokes波特性    王大明  2022/05/15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Font = New System.Drawing.Font("Microsoft JhengHei UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(108, 205)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 29)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 97)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "水深d(m)="
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 123)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "週期T(秒)="
        '
        'Depth
        '
        Me.Depth.BackColor = System.Drawing.SystemColors.Info
        Me.Depth.Location = New System.Drawing.Point(65, 95)
        Me.Depth.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Depth.Name = "Depth"
        Me.Depth.Size = New System.Drawing.Size(45, 23)
        Me.Depth.TabIndex = 5
        '
        'Period
        '
        Me.Period.BackColor = System.Drawing.SystemColors.Info
        Me.Period.Location = New System.Drawing.Point(65, 123)
        Me.Period.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Period.Name = "Period"
        Me.Period.Size = New System.Drawing.Size(45, 23)
        Me.Period.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(129, 95)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "波長 L (m) ="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(129, 121)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "波數k(1/m)="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(126, 149)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "波速C(m/s)="
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(108, 172)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 15)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "群速度Cg(m/s)="
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(45, 35)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 18)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "輸入條件"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft JhengHei UI", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label9.Location = New System.Drawing.Point(249, 35)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 18)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "波浪特性"
        '
        'Length
        '
        Me.Length.Location = New System.Drawing.Point(204, 93)
        Me.Length.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Length.Name = "Length"
        Me.Length.Size = New System.Drawing.Size(66, 23)
        Me.Length.TabIndex = 18
        '
        'Freq
        '
        Me.Freq.Location = New System.Drawing.Point(204, 121)
        Me.Freq.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Freq.Name = "Freq"
        Me.Freq.Size = New System.Drawing.Size(66, 23)
        Me.Freq.TabIndex = 19
        '
        'Velocity
        '
        Me.Velocity.Location = New System.Drawing.Point(204, 147)
        Me.Velocity.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Velocity.Name = "Velocity"
        Me.Velocity.Size = New System.Drawing.Size(66, 23)
        Me.Velocity.TabIndex = 20
        '
        'Group
        '
        Me.Group.Location = New System.Drawing.Point(204, 172)
        Me.Group.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Group.Name = "Group"
        Me.Group.Size = New System.Drawing.Size(66, 23)
        Me.Group.TabIndex = 21
        '
        'Group3
        '
        Me.Group3.Location = New System.Drawing.Point(375, 172)
        Me.Group3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Group3.Name = "Group3"
        Me.Group3.Size = New System.Drawing.Size(66, 23)
        Me.Group3.TabIndex = 29
        '
        'Velocity3
        '
        Me.Velocity3.Location = New System.Drawing.Point(375, 147)
        Me.Velocity3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Velocity3.Name = "Velocity3"
        Me.Velocity3.Size = New System.Drawing.Size(66, 23)
        Me.Velocity3.TabIndex = 28
        '
        'Freq3
        '
        Me.Freq3.Location = New System.Drawing.Point(375, 121)
        Me.Freq3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Freq3.Name = "Freq3"
        Me.Freq3.Size = New System.Drawing.Size(66, 23)
        Me.Freq3.TabIndex = 27
        '
        'Length3
        '
        Me.Length3.Location = New System.Drawing.Point(375, 93)
        Me.Length3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Length3.Name = "Length3"
        Me.Length3.Size = New System.Drawing.Size(66, 23)
        Me.Length3.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(279, 172)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 15)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "群速度Cg(m/s)="
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(298, 149)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 15)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "波速C(m/s)="
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(300, 121)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 15)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "波數k(1/m)="
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 95)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 15)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "波長 L (m) ="
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(186, 63)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 15)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "線    性"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(318, 63)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 15)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "第3階近似"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 149)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 15)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "波高H(m)="
        '
        'Height
        '
        Me.Height.BackColor = System.Drawing.SystemColors.Info
        Me.Height.Location = New System.Drawing.Point(65, 151)
        Me.Height.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Height.Name = "Height"
        Me.Height.Size = New System.Drawing.Size(45, 23)
        Me.Height.TabIndex = 33
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 442)
        Me.Controls.Add(Me.Height)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Group3)
        Me.Controls.Add(Me.Velocity3)
        Me.Controls.Add(Me.Freq3)
        Me.Controls.Add(Me.Length3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Group)
        Me.Controls.Add(Me.Velocity)
        Me.Controls.Add(Me.Freq)
        Me.Controls.Add(Me.Length)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Period)
        Me.Controls.Add(Me.Depth)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Depth As TextBox
    Friend WithEvents Period As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Length As TextBox
    Friend WithEvents Freq As TextBox
    Friend WithEvents Velocity As TextBox
    Friend WithEvents Group As TextBox
    Friend WithEvents Group3 As TextBox
    Friend WithEvents Velocity3 As TextBox
    Friend WithEvents Freq3 As TextBox
    Friend WithEvents Length3 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Height As TextBox
End Class
