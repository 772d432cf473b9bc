<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bannerdashboard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(bannerdashboard))
        Me.bnote = New System.Windows.Forms.TextBox()
        Me.imlink = New System.Windows.Forms.TextBox()
        Me.fcolor = New System.Windows.Forms.TextBox()
        Me.fsize = New System.Windows.Forms.TextBox()
        Me.ftype = New System.Windows.Forms.TextBox()
        Me.fspeed = New System.Windows.Forms.TextBox()
        Me.bgcolor = New System.Windows.Forms.TextBox()
        Me.limage = New System.Windows.Forms.TextBox()
        Me.timage = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.floc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.obanner = New System.Windows.Forms.TextBox()
        Me.dbanner = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.obrate = New System.Windows.Forms.TextBox()
        Me.wbrate = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Copybanlink = New System.Windows.Forms.TextBox()
        Me.copywslink = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'bnote
        '
        Me.bnote.Location = New System.Drawing.Point(128, 12)
        Me.bnote.Name = "bnote"
        Me.bnote.Size = New System.Drawing.Size(773, 20)
        Me.bnote.TabIndex = 0
        Me.bnote.Text = "Have a wonderful day!"
        '
        'imlink
        '
        Me.imlink.Location = New System.Drawing.Point(75, 38)
        Me.imlink.Name = "imlink"
        Me.imlink.Size = New System.Drawing.Size(826, 20)
        Me.imlink.TabIndex = 1
        '
        'fcolor
        '
        Me.fcolor.Location = New System.Drawing.Point(86, 62)
        Me.fcolor.Name = "fcolor"
        Me.fcolor.Size = New System.Drawing.Size(115, 20)
        Me.fcolor.TabIndex = 2
        Me.fcolor.Text = "Black"
        '
        'fsize
        '
        Me.fsize.Location = New System.Drawing.Point(282, 62)
        Me.fsize.Name = "fsize"
        Me.fsize.Size = New System.Drawing.Size(116, 20)
        Me.fsize.TabIndex = 3
        Me.fsize.Text = "160"
        '
        'ftype
        '
        Me.ftype.Location = New System.Drawing.Point(486, 62)
        Me.ftype.Name = "ftype"
        Me.ftype.Size = New System.Drawing.Size(202, 20)
        Me.ftype.TabIndex = 4
        Me.ftype.Text = "Times New Roman"
        '
        'fspeed
        '
        Me.fspeed.Location = New System.Drawing.Point(785, 62)
        Me.fspeed.Name = "fspeed"
        Me.fspeed.Size = New System.Drawing.Size(116, 20)
        Me.fspeed.TabIndex = 5
        Me.fspeed.Text = "25"
        '
        'bgcolor
        '
        Me.bgcolor.Location = New System.Drawing.Point(128, 88)
        Me.bgcolor.Name = "bgcolor"
        Me.bgcolor.Size = New System.Drawing.Size(116, 20)
        Me.bgcolor.TabIndex = 6
        Me.bgcolor.Text = "White"
        '
        'limage
        '
        Me.limage.Location = New System.Drawing.Point(356, 88)
        Me.limage.Name = "limage"
        Me.limage.Size = New System.Drawing.Size(220, 20)
        Me.limage.TabIndex = 7
        '
        'timage
        '
        Me.timage.Location = New System.Drawing.Point(687, 88)
        Me.timage.Name = "timage"
        Me.timage.Size = New System.Drawing.Size(214, 20)
        Me.timage.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(319, 185)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(278, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Submit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Enter Notification :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "IM Link :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Font Color :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(209, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Font Size :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(406, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Font Type :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(694, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Font Speed :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Background Color :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(252, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Leading Image :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(583, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Trailing Image :"
        '
        'floc
        '
        Me.floc.Location = New System.Drawing.Point(120, 114)
        Me.floc.Name = "floc"
        Me.floc.Size = New System.Drawing.Size(781, 20)
        Me.floc.TabIndex = 19
        Me.floc.Text = "g:\data\leadership\banner"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "File Location :"
        '
        'obanner
        '
        Me.obanner.Location = New System.Drawing.Point(174, 140)
        Me.obanner.Name = "obanner"
        Me.obanner.Size = New System.Drawing.Size(253, 20)
        Me.obanner.TabIndex = 21
        Me.obanner.Text = "banner"
        '
        'dbanner
        '
        Me.dbanner.Location = New System.Drawing.Point(615, 140)
        Me.dbanner.Name = "dbanner"
        Me.dbanner.Size = New System.Drawing.Size(286, 20)
        Me.dbanner.TabIndex = 22
        Me.dbanner.Text = "bannerdesk"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(156, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Overhead Monitor Banner:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(459, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(138, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Desktop Banner Name:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(184, 221)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(543, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "For Custom named banners use these 2 button to create ""button"" pages and the link" &
    "s to each."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(212, 274)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 23)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "Over Head Display"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(530, 274)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(169, 23)
        Me.Button3.TabIndex = 27
        Me.Button3.Text = "Workstation Display"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(209, 248)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Refresh Rate (Sec) :"
        '
        'obrate
        '
        Me.obrate.Location = New System.Drawing.Point(339, 245)
        Me.obrate.Name = "obrate"
        Me.obrate.Size = New System.Drawing.Size(46, 20)
        Me.obrate.TabIndex = 29
        Me.obrate.Text = "30"
        '
        'wbrate
        '
        Me.wbrate.Location = New System.Drawing.Point(657, 245)
        Me.wbrate.Name = "wbrate"
        Me.wbrate.Size = New System.Drawing.Size(46, 20)
        Me.wbrate.TabIndex = 31
        Me.wbrate.Text = "30"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(527, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(124, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Refresh Rate (Sec) :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(171, 163)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 13)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = """refresh"""
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(46, 163)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = """text/javascript"""
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 309)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(147, 13)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Over Head banner Link :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 354)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Workstation banner link :"
        '
        'Copybanlink
        '
        Me.Copybanlink.Location = New System.Drawing.Point(6, 331)
        Me.Copybanlink.Name = "Copybanlink"
        Me.Copybanlink.ReadOnly = True
        Me.Copybanlink.Size = New System.Drawing.Size(895, 20)
        Me.Copybanlink.TabIndex = 40
        '
        'copywslink
        '
        Me.copywslink.Location = New System.Drawing.Point(6, 376)
        Me.copywslink.Name = "copywslink"
        Me.copywslink.ReadOnly = True
        Me.copywslink.Size = New System.Drawing.Size(894, 20)
        Me.copywslink.TabIndex = 41
        '
        'bannerdashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(914, 419)
        Me.Controls.Add(Me.copywslink)
        Me.Controls.Add(Me.Copybanlink)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.wbrate)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.obrate)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.dbanner)
        Me.Controls.Add(Me.obanner)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.floc)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.timage)
        Me.Controls.Add(Me.limage)
        Me.Controls.Add(Me.bgcolor)
        Me.Controls.Add(Me.fspeed)
        Me.Controls.Add(Me.ftype)
        Me.Controls.Add(Me.fsize)
        Me.Controls.Add(Me.fcolor)
        Me.Controls.Add(Me.imlink)
        Me.Controls.Add(Me.bnote)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "bannerdashboard"
        Me.Text = "Banner Dashboard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bnote As TextBox
    Friend WithEvents imlink As TextBox
    Friend WithEvents fcolor As TextBox
    Friend WithEvents fsize As TextBox
    Friend WithEvents ftype As TextBox
    Friend WithEvents fspeed As TextBox
    Friend WithEvents bgcolor As TextBox
    Friend WithEvents limage As TextBox
    Friend WithEvents timage As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents floc As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents obanner As TextBox
    Friend WithEvents dbanner As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents obrate As TextBox
    Friend WithEvents wbrate As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Copybanlink As TextBox
    Friend WithEvents copywslink As TextBox
End Class
