<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModelSelectionForm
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
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ParentModelLbl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SelectedModelLbl = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SelectedModelNonLbl = New System.Windows.Forms.Label()
        Me.ParentModelNonLbl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SelectedModelFallLbl = New System.Windows.Forms.Label()
        Me.ParentModelFallLbl = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TreeView3 = New System.Windows.Forms.TreeView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TreeView4 = New System.Windows.Forms.TreeView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.SelectedModelMtsSkmLbl = New System.Windows.Forms.Label()
        Me.ParentModelMtsSkmLbl = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TvTabpage = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.SelectedModelMtsTvLbl = New System.Windows.Forms.Label()
        Me.ParentModelMtsTvLbl = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SkmTabpage = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.MvTabpage = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.SelectedModelMtsMvLbl = New System.Windows.Forms.Label()
        Me.ParentModelMtsMvLbl = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DepthMode2 = New System.Windows.Forms.RadioButton()
        Me.DepthMode1 = New System.Windows.Forms.RadioButton()
        Me.DepthMode4 = New System.Windows.Forms.RadioButton()
        Me.DepthMode3 = New System.Windows.Forms.RadioButton()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.RhScm2 = New System.Windows.Forms.RadioButton()
        Me.RhScm1 = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TvTabpage.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SkmTabpage.SuspendLayout()
        Me.MvTabpage.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(10, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(943, 653)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(935, 627)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Non-Fluvial Model"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.TreeView1)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(935, 627)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Fluvial Model - Serial Erosion Cascade"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(6, 584)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 37)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Refine Model Parameters"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.YellowGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(321, 584)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(298, 37)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Run Model" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(191, 6)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(428, 552)
        Me.TreeView1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(482, 561)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(86, 561)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Selected Model:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ParentModelLbl)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.SelectedModelLbl)
        Me.Panel1.Location = New System.Drawing.Point(5, 564)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(912, 57)
        Me.Panel1.TabIndex = 2
        '
        'ParentModelLbl
        '
        Me.ParentModelLbl.AutoSize = True
        Me.ParentModelLbl.Location = New System.Drawing.Point(189, 12)
        Me.ParentModelLbl.Name = "ParentModelLbl"
        Me.ParentModelLbl.Size = New System.Drawing.Size(0, 13)
        Me.ParentModelLbl.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(181, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Selected Model is subservient to:"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Moccasin
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(669, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(214, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Click here to configure Sub Model"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'SelectedModelLbl
        '
        Me.SelectedModelLbl.AutoSize = True
        Me.SelectedModelLbl.Location = New System.Drawing.Point(668, 40)
        Me.SelectedModelLbl.Name = "SelectedModelLbl"
        Me.SelectedModelLbl.Size = New System.Drawing.Size(0, 13)
        Me.SelectedModelLbl.TabIndex = 0
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Location = New System.Drawing.Point(2, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(933, 636)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(925, 610)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Free Erosion Model"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(925, 610)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Serial Erosion Cascade"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button4.Font = New System.Drawing.Font("Lucida Sans Typewriter", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(112, 558)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(263, 35)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Run Free Erosion Model"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.SelectedModelNonLbl)
        Me.Panel2.Controls.Add(Me.ParentModelNonLbl)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.TreeView2)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Location = New System.Drawing.Point(6, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(912, 545)
        Me.Panel2.TabIndex = 0
        '
        'SelectedModelNonLbl
        '
        Me.SelectedModelNonLbl.AutoSize = True
        Me.SelectedModelNonLbl.Location = New System.Drawing.Point(490, 522)
        Me.SelectedModelNonLbl.Name = "SelectedModelNonLbl"
        Me.SelectedModelNonLbl.Size = New System.Drawing.Size(0, 13)
        Me.SelectedModelNonLbl.TabIndex = 6
        '
        'ParentModelNonLbl
        '
        Me.ParentModelNonLbl.AutoSize = True
        Me.ParentModelNonLbl.Location = New System.Drawing.Point(204, 523)
        Me.ParentModelNonLbl.Name = "ParentModelNonLbl"
        Me.ParentModelNonLbl.Size = New System.Drawing.Size(0, 13)
        Me.ParentModelNonLbl.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(112, 522)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Selected Model:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 522)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(181, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Selected Model is subservient to:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(271, 486)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(306, 17)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Click to the top right hand corner to open this window"
        '
        'TreeView2
        '
        Me.TreeView2.Location = New System.Drawing.Point(272, 16)
        Me.TreeView2.Name = "TreeView2"
        Me.TreeView2.Size = New System.Drawing.Size(361, 462)
        Me.TreeView2.TabIndex = 1
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(725, 501)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(148, 37)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "HOME"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.SelectedModelFallLbl)
        Me.Panel3.Controls.Add(Me.ParentModelFallLbl)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.TreeView3)
        Me.Panel3.Location = New System.Drawing.Point(6, 7)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(914, 572)
        Me.Panel3.TabIndex = 2
        '
        'SelectedModelFallLbl
        '
        Me.SelectedModelFallLbl.AutoSize = True
        Me.SelectedModelFallLbl.Location = New System.Drawing.Point(509, 515)
        Me.SelectedModelFallLbl.Name = "SelectedModelFallLbl"
        Me.SelectedModelFallLbl.Size = New System.Drawing.Size(0, 13)
        Me.SelectedModelFallLbl.TabIndex = 15
        '
        'ParentModelFallLbl
        '
        Me.ParentModelFallLbl.AutoSize = True
        Me.ParentModelFallLbl.Location = New System.Drawing.Point(202, 515)
        Me.ParentModelFallLbl.Name = "ParentModelFallLbl"
        Me.ParentModelFallLbl.Size = New System.Drawing.Size(0, 13)
        Me.ParentModelFallLbl.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(106, 514)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Selected Model:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 514)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(181, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Selected Model is subservient to:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(268, 478)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(306, 17)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Click to the top right hand corner to open this window"
        '
        'TreeView3
        '
        Me.TreeView3.Location = New System.Drawing.Point(272, 13)
        Me.TreeView3.Name = "TreeView3"
        Me.TreeView3.Size = New System.Drawing.Size(337, 462)
        Me.TreeView3.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.TreeView4)
        Me.TabPage5.Controls.Add(Me.Panel4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(935, 627)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "Multiple Transport Subroutines"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Lucida Sans Typewriter", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(391, 592)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Known Bugs in UI"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Lucida Sans Typewriter", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(734, 606)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(478, 15)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "Duplicating the model will result in loss of Free erosion model"
        '
        'TreeView4
        '
        Me.TreeView4.Location = New System.Drawing.Point(438, 622)
        Me.TreeView4.Name = "TreeView4"
        Me.TreeView4.Size = New System.Drawing.Size(341, 2)
        Me.TreeView4.TabIndex = 4
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.SelectedModelMtsSkmLbl)
        Me.Panel4.Controls.Add(Me.ParentModelMtsSkmLbl)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.TabControl3)
        Me.Panel4.Location = New System.Drawing.Point(6, 7)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(915, 618)
        Me.Panel4.TabIndex = 2
        '
        'SelectedModelMtsSkmLbl
        '
        Me.SelectedModelMtsSkmLbl.AutoSize = True
        Me.SelectedModelMtsSkmLbl.Location = New System.Drawing.Point(302, 589)
        Me.SelectedModelMtsSkmLbl.Name = "SelectedModelMtsSkmLbl"
        Me.SelectedModelMtsSkmLbl.Size = New System.Drawing.Size(0, 13)
        Me.SelectedModelMtsSkmLbl.TabIndex = 24
        '
        'ParentModelMtsSkmLbl
        '
        Me.ParentModelMtsSkmLbl.AutoSize = True
        Me.ParentModelMtsSkmLbl.Location = New System.Drawing.Point(15, 589)
        Me.ParentModelMtsSkmLbl.Name = "ParentModelMtsSkmLbl"
        Me.ParentModelMtsSkmLbl.Size = New System.Drawing.Size(0, 13)
        Me.ParentModelMtsSkmLbl.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(12, 555)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(561, 17)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Selected Model inherits Free erosion Model of parent & Erodibility, Right Banding" &
    " and Clear Water Scour model of selected model"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TvTabpage)
        Me.TabControl3.Controls.Add(Me.SkmTabpage)
        Me.TabControl3.Controls.Add(Me.MvTabpage)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Location = New System.Drawing.Point(4, 6)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(903, 537)
        Me.TabControl3.TabIndex = 0
        '
        'TvTabpage
        '
        Me.TvTabpage.Controls.Add(Me.Panel5)
        Me.TvTabpage.Location = New System.Drawing.Point(4, 22)
        Me.TvTabpage.Name = "TvTabpage"
        Me.TvTabpage.Padding = New System.Windows.Forms.Padding(3)
        Me.TvTabpage.Size = New System.Drawing.Size(895, 511)
        Me.TvTabpage.TabIndex = 0
        Me.TvTabpage.Text = "Total Variation"
        Me.TvTabpage.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.SelectedModelMtsTvLbl)
        Me.Panel5.Controls.Add(Me.ParentModelMtsTvLbl)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(896, 508)
        Me.Panel5.TabIndex = 8
        '
        'SelectedModelMtsTvLbl
        '
        Me.SelectedModelMtsTvLbl.AutoSize = True
        Me.SelectedModelMtsTvLbl.Location = New System.Drawing.Point(301, 482)
        Me.SelectedModelMtsTvLbl.Name = "SelectedModelMtsTvLbl"
        Me.SelectedModelMtsTvLbl.Size = New System.Drawing.Size(0, 13)
        Me.SelectedModelMtsTvLbl.TabIndex = 25
        '
        'ParentModelMtsTvLbl
        '
        Me.ParentModelMtsTvLbl.AutoSize = True
        Me.ParentModelMtsTvLbl.Location = New System.Drawing.Point(14, 482)
        Me.ParentModelMtsTvLbl.Name = "ParentModelMtsTvLbl"
        Me.ParentModelMtsTvLbl.Size = New System.Drawing.Size(0, 13)
        Me.ParentModelMtsTvLbl.TabIndex = 23
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(11, 454)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(561, 17)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Selected Model inherits Free erosion Model of parent & Erodibility, Right Banding" &
    " and Clear Water Scour model of selected model"
        '
        'SkmTabpage
        '
        Me.SkmTabpage.Controls.Add(Me.Button7)
        Me.SkmTabpage.Controls.Add(Me.Button6)
        Me.SkmTabpage.Location = New System.Drawing.Point(4, 22)
        Me.SkmTabpage.Name = "SkmTabpage"
        Me.SkmTabpage.Padding = New System.Windows.Forms.Padding(3)
        Me.SkmTabpage.Size = New System.Drawing.Size(895, 511)
        Me.SkmTabpage.TabIndex = 1
        Me.SkmTabpage.Text = "Schoklitsch Alluvial Gorge Model"
        Me.SkmTabpage.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(279, 22)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(338, 24)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Calculate Schoklisch Alluvial Gorge"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button6.Location = New System.Drawing.Point(23, 22)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(226, 24)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "Open CSV Editor"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'MvTabpage
        '
        Me.MvTabpage.Controls.Add(Me.Button8)
        Me.MvTabpage.Controls.Add(Me.Panel6)
        Me.MvTabpage.Location = New System.Drawing.Point(4, 22)
        Me.MvTabpage.Name = "MvTabpage"
        Me.MvTabpage.Size = New System.Drawing.Size(895, 511)
        Me.MvTabpage.TabIndex = 2
        Me.MvTabpage.Text = "Meyer-Peter Muller & Van Rijin Model"
        Me.MvTabpage.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button8.Font = New System.Drawing.Font("Lucida Sans Typewriter", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(163, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(524, 35)
        Me.Button8.TabIndex = 17
        Me.Button8.Text = "Calculate Meyer-Peter Muller - Van Rijin"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.SelectedModelMtsMvLbl)
        Me.Panel6.Controls.Add(Me.ParentModelMtsMvLbl)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Location = New System.Drawing.Point(4, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(888, 505)
        Me.Panel6.TabIndex = 16
        '
        'SelectedModelMtsMvLbl
        '
        Me.SelectedModelMtsMvLbl.AutoSize = True
        Me.SelectedModelMtsMvLbl.Location = New System.Drawing.Point(295, 477)
        Me.SelectedModelMtsMvLbl.Name = "SelectedModelMtsMvLbl"
        Me.SelectedModelMtsMvLbl.Size = New System.Drawing.Size(0, 13)
        Me.SelectedModelMtsMvLbl.TabIndex = 25
        '
        'ParentModelMtsMvLbl
        '
        Me.ParentModelMtsMvLbl.AutoSize = True
        Me.ParentModelMtsMvLbl.Location = New System.Drawing.Point(8, 477)
        Me.ParentModelMtsMvLbl.Name = "ParentModelMtsMvLbl"
        Me.ParentModelMtsMvLbl.Size = New System.Drawing.Size(0, 13)
        Me.ParentModelMtsMvLbl.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(8, 451)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(551, 17)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Selected Model inherits Free erosion Model of parent & Erodibility, Right Banding" &
    " and Clear Water Scour method Selected Model"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Red
        Me.CheckBox1.Location = New System.Drawing.Point(516, 181)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(328, 19)
        Me.CheckBox1.TabIndex = 19
        Me.CheckBox1.Text = "Vary Land Use When Creating Next Erosion Feature"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.CheckBox1)
        Me.TabPage6.Controls.Add(Me.RadioButton7)
        Me.TabPage6.Controls.Add(Me.RadioButton6)
        Me.TabPage6.Controls.Add(Me.RadioButton5)
        Me.TabPage6.Controls.Add(Me.RadioButton4)
        Me.TabPage6.Controls.Add(Me.RadioButton3)
        Me.TabPage6.Controls.Add(Me.RadioButton2)
        Me.TabPage6.Controls.Add(Me.RadioButton1)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.Button9)
        Me.TabPage6.Controls.Add(Me.Button10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(895, 511)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Erodibility Model"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton7.Location = New System.Drawing.Point(258, 356)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(119, 19)
        Me.RadioButton7.TabIndex = 11
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "RadioButton7"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton6.Location = New System.Drawing.Point(32, 391)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(119, 19)
        Me.RadioButton6.TabIndex = 10
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "RadioButton6"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton5.Location = New System.Drawing.Point(258, 286)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(119, 19)
        Me.RadioButton5.TabIndex = 9
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton4.Location = New System.Drawing.Point(32, 321)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(119, 19)
        Me.RadioButton4.TabIndex = 8
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton3.Location = New System.Drawing.Point(258, 225)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(119, 19)
        Me.RadioButton3.TabIndex = 7
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton2.Location = New System.Drawing.Point(32, 251)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(119, 19)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Maroon
        Me.RadioButton1.Location = New System.Drawing.Point(32, 159)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(119, 19)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(130, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(716, 19)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "How do you want to model the sediment grain size distribution for potential types" &
    " of erodata"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(496, 416)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(281, 37)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Defined Erodata Layer"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(169, 158)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(469, 37)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "Based on Elevation - Landcover Class"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TabControl4)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(895, 511)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "Right Bank Scour Model"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage8)
        Me.TabControl4.Controls.Add(Me.TabPage9)
        Me.TabControl4.Location = New System.Drawing.Point(2, 6)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(884, 510)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label12)
        Me.TabPage8.Controls.Add(Me.DepthMode2)
        Me.TabPage8.Controls.Add(Me.DepthMode1)
        Me.TabPage8.Controls.Add(Me.DepthMode4)
        Me.TabPage8.Controls.Add(Me.DepthMode3)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(876, 484)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Scour Depth approximation"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(138, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(610, 19)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "How do you want to model riverbank scour depth within meandering channel systems"
        '
        'DepthMode2
        '
        Me.DepthMode2.AutoSize = True
        Me.DepthMode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepthMode2.ForeColor = System.Drawing.Color.Red
        Me.DepthMode2.Location = New System.Drawing.Point(138, 179)
        Me.DepthMode2.Name = "DepthMode2"
        Me.DepthMode2.Size = New System.Drawing.Size(234, 19)
        Me.DepthMode2.TabIndex = 27
        Me.DepthMode2.TabStop = True
        Me.DepthMode2.Text = "Granular Riverbank scour algorithm"
        Me.DepthMode2.UseVisualStyleBackColor = True
        '
        'DepthMode1
        '
        Me.DepthMode1.AutoSize = True
        Me.DepthMode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepthMode1.ForeColor = System.Drawing.Color.Red
        Me.DepthMode1.Location = New System.Drawing.Point(138, 254)
        Me.DepthMode1.Name = "DepthMode1"
        Me.DepthMode1.Size = New System.Drawing.Size(274, 19)
        Me.DepthMode1.TabIndex = 28
        Me.DepthMode1.TabStop = True
        Me.DepthMode1.Text = "Rock type Riverbank scour algorithm "
        Me.DepthMode1.UseVisualStyleBackColor = True
        '
        'DepthMode4
        '
        Me.DepthMode4.AutoSize = True
        Me.DepthMode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepthMode4.ForeColor = System.Drawing.Color.Red
        Me.DepthMode4.Location = New System.Drawing.Point(406, 179)
        Me.DepthMode4.Name = "DepthMode4"
        Me.DepthMode4.Size = New System.Drawing.Size(127, 19)
        Me.DepthMode4.TabIndex = 30
        Me.DepthMode4.TabStop = True
        Me.DepthMode4.Text = "Defined Gradient"
        Me.DepthMode4.UseVisualStyleBackColor = True
        '
        'DepthMode3
        '
        Me.DepthMode3.AutoSize = True
        Me.DepthMode3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepthMode3.ForeColor = System.Drawing.Color.Red
        Me.DepthMode3.Location = New System.Drawing.Point(406, 254)
        Me.DepthMode3.Name = "DepthMode3"
        Me.DepthMode3.Size = New System.Drawing.Size(112, 19)
        Me.DepthMode3.TabIndex = 29
        Me.DepthMode3.TabStop = True
        Me.DepthMode3.Text = "Approximation"
        Me.DepthMode3.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.RhScm2)
        Me.TabPage9.Controls.Add(Me.RhScm1)
        Me.TabPage9.Controls.Add(Me.Label14)
        Me.TabPage9.Controls.Add(Me.Button12)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(876, 484)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Scour Slope Angle approximation"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'RhScm2
        '
        Me.RhScm2.AutoSize = True
        Me.RhScm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RhScm2.ForeColor = System.Drawing.Color.Maroon
        Me.RhScm2.Location = New System.Drawing.Point(136, 300)
        Me.RhScm2.Name = "RhScm2"
        Me.RhScm2.Size = New System.Drawing.Size(112, 19)
        Me.RhScm2.TabIndex = 27
        Me.RhScm2.TabStop = True
        Me.RhScm2.Text = "Approximation"
        Me.RhScm2.UseVisualStyleBackColor = True
        '
        'RhScm1
        '
        Me.RhScm1.AutoSize = True
        Me.RhScm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RhScm1.ForeColor = System.Drawing.Color.Maroon
        Me.RhScm1.Location = New System.Drawing.Point(406, 300)
        Me.RhScm1.Name = "RhScm1"
        Me.RhScm1.Size = New System.Drawing.Size(127, 19)
        Me.RhScm1.TabIndex = 26
        Me.RhScm1.TabStop = True
        Me.RhScm1.Text = "Defined Gradient"
        Me.RhScm1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(141, 138)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(610, 19)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "How do you want to model riverbank scour depth within meandering channel systems"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(271, 18)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(338, 24)
        Me.Button12.TabIndex = 2
        Me.Button12.Text = "Calculate Scour Slope Angle"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'ModelSelectionForm
        '
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(955, 651)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ModelSelectionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bedform Selection and Configuration"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TvTabpage.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.SkmTabpage.ResumeLayout(False)
        Me.MvTabpage.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ParentModelLbl As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents SelectedModelLbl As Label
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents SelectedModelNonLbl As Label
    Friend WithEvents ParentModelNonLbl As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TreeView2 As TreeView
    Friend WithEvents Button5 As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents SelectedModelFallLbl As Label
    Friend WithEvents ParentModelFallLbl As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TreeView3 As TreeView
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Label4 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents TreeView4 As TreeView
    Friend WithEvents Panel4 As Panel
    Friend WithEvents SelectedModelMtsSkmLbl As Label
    Friend WithEvents ParentModelMtsSkmLbl As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents TabControl3 As TabControl
    Friend WithEvents TvTabpage As TabPage
    Friend WithEvents Panel5 As Panel
    Friend WithEvents SelectedModelMtsTvLbl As Label
    Friend WithEvents ParentModelMtsTvLbl As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents SkmTabpage As TabPage
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents MvTabpage As TabPage
    Friend WithEvents Button8 As Button
    Friend WithEvents Panel6 As Panel
    Friend WithEvents SelectedModelMtsMvLbl As Label
    Friend WithEvents ParentModelMtsMvLbl As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label5 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TabControl4 As TabControl
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Label12 As Label
    Friend WithEvents DepthMode2 As RadioButton
    Friend WithEvents DepthMode1 As RadioButton
    Friend WithEvents DepthMode4 As RadioButton
    Friend WithEvents DepthMode3 As RadioButton
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents RhScm2 As RadioButton
    Friend WithEvents RhScm1 As RadioButton
    Friend WithEvents Label14 As Label
    Friend WithEvents Button12 As Button
End Class
