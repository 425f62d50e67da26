<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DicOffTerms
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DicOffTerms))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.riversed = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rdNormal = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtlang1 = New System.Windows.Forms.RichTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lblttlcrnt2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblttlcrnt1 = New System.Windows.Forms.Label()
        Me.txtlang2 = New System.Windows.Forms.RichTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.rdfull = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.k14 = New System.Windows.Forms.CheckBox()
        Me.k52 = New System.Windows.Forms.Button()
        Me.k51 = New System.Windows.Forms.Button()
        Me.k50 = New System.Windows.Forms.Button()
        Me.k49 = New System.Windows.Forms.Button()
        Me.k48 = New System.Windows.Forms.Button()
        Me.k47 = New System.Windows.Forms.Button()
        Me.k46 = New System.Windows.Forms.Button()
        Me.k45 = New System.Windows.Forms.Button()
        Me.k44 = New System.Windows.Forms.Button()
        Me.k43 = New System.Windows.Forms.Button()
        Me.k40 = New System.Windows.Forms.Button()
        Me.k39 = New System.Windows.Forms.Button()
        Me.k38 = New System.Windows.Forms.Button()
        Me.k37 = New System.Windows.Forms.Button()
        Me.k36 = New System.Windows.Forms.Button()
        Me.k35 = New System.Windows.Forms.Button()
        Me.k34 = New System.Windows.Forms.Button()
        Me.k33 = New System.Windows.Forms.Button()
        Me.k32 = New System.Windows.Forms.Button()
        Me.k31 = New System.Windows.Forms.Button()
        Me.k30 = New System.Windows.Forms.Button()
        Me.k13 = New System.Windows.Forms.Button()
        Me.k12 = New System.Windows.Forms.Button()
        Me.k11 = New System.Windows.Forms.Button()
        Me.k10 = New System.Windows.Forms.Button()
        Me.k9 = New System.Windows.Forms.Button()
        Me.k8 = New System.Windows.Forms.Button()
        Me.k7 = New System.Windows.Forms.Button()
        Me.k6 = New System.Windows.Forms.Button()
        Me.k5 = New System.Windows.Forms.Button()
        Me.k4 = New System.Windows.Forms.Button()
        Me.k3 = New System.Windows.Forms.Button()
        Me.k2 = New System.Windows.Forms.Button()
        Me.k1 = New System.Windows.Forms.Button()
        Me.k28 = New System.Windows.Forms.Button()
        Me.k27 = New System.Windows.Forms.Button()
        Me.k26 = New System.Windows.Forms.Button()
        Me.k25 = New System.Windows.Forms.Button()
        Me.k24 = New System.Windows.Forms.Button()
        Me.k23 = New System.Windows.Forms.Button()
        Me.k22 = New System.Windows.Forms.Button()
        Me.k21 = New System.Windows.Forms.Button()
        Me.k20 = New System.Windows.Forms.Button()
        Me.k19 = New System.Windows.Forms.Button()
        Me.k18 = New System.Windows.Forms.Button()
        Me.k17 = New System.Windows.Forms.Button()
        Me.k16 = New System.Windows.Forms.Button()
        Me.k54 = New System.Windows.Forms.CheckBox()
        Me.k53 = New System.Windows.Forms.CheckBox()
        Me.k42 = New System.Windows.Forms.CheckBox()
        Me.k41 = New System.Windows.Forms.CheckBox()
        Me.k29 = New System.Windows.Forms.CheckBox()
        Me.k15 = New System.Windows.Forms.CheckBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MB Lateefi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(400, 527)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(159, 23)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "اداري بابت"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(223, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 27)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MB Lateefi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(310, 527)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 23)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "لغت بابت"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(203, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 15)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "موجوده رڪارڊ"
        '
        'riversed
        '
        Me.riversed.Appearance = System.Windows.Forms.Appearance.Button
        Me.riversed.AutoSize = True
        Me.riversed.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.riversed.Location = New System.Drawing.Point(11, 107)
        Me.riversed.Name = "riversed"
        Me.riversed.Size = New System.Drawing.Size(83, 34)
        Me.riversed.TabIndex = 13
        Me.riversed.Text = "English"
        Me.riversed.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(69, 532)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 15)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "ڪل رڪارڊ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(428, 491)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 28)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "ويب سائيٽ تي وڃو"
        '
        'rdNormal
        '
        Me.rdNormal.AutoSize = True
        Me.rdNormal.Checked = True
        Me.rdNormal.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rdNormal.Location = New System.Drawing.Point(117, 2)
        Me.rdNormal.Name = "rdNormal"
        Me.rdNormal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdNormal.Size = New System.Drawing.Size(99, 32)
        Me.rdNormal.TabIndex = 11
        Me.rdNormal.TabStop = True
        Me.rdNormal.Text = "بنيادي لفظ"
        Me.rdNormal.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(278, 491)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 24)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "www.termsportal.example"
        '
        'txtlang1
        '
        Me.txtlang1.BackColor = System.Drawing.Color.White
        Me.txtlang1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtlang1.Location = New System.Drawing.Point(284, 248)
        Me.txtlang1.Name = "txtlang1"
        Me.txtlang1.ReadOnly = True
        Me.txtlang1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtlang1.Size = New System.Drawing.Size(275, 113)
        Me.txtlang1.TabIndex = 45
        Me.txtlang1.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 28)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "تازو ڪريو"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(15, 98)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(238, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 20
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Size = New System.Drawing.Size(263, 432)
        Me.DataGridView1.TabIndex = 44
        '
        'lblttlcrnt2
        '
        Me.lblttlcrnt2.AutoSize = True
        Me.lblttlcrnt2.BackColor = System.Drawing.Color.White
        Me.lblttlcrnt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblttlcrnt2.Location = New System.Drawing.Point(151, 532)
        Me.lblttlcrnt2.Name = "lblttlcrnt2"
        Me.lblttlcrnt2.Size = New System.Drawing.Size(2, 15)
        Me.lblttlcrnt2.TabIndex = 43
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(137, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 28)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "ڳولا لفظ هتي لکو"
        '
        'lblttlcrnt1
        '
        Me.lblttlcrnt1.AutoSize = True
        Me.lblttlcrnt1.BackColor = System.Drawing.Color.White
        Me.lblttlcrnt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblttlcrnt1.Location = New System.Drawing.Point(13, 532)
        Me.lblttlcrnt1.Name = "lblttlcrnt1"
        Me.lblttlcrnt1.Size = New System.Drawing.Size(2, 15)
        Me.lblttlcrnt1.TabIndex = 42
        '
        'txtlang2
        '
        Me.txtlang2.BackColor = System.Drawing.Color.White
        Me.txtlang2.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlang2.Location = New System.Drawing.Point(284, 367)
        Me.txtlang2.Name = "txtlang2"
        Me.txtlang2.ReadOnly = True
        Me.txtlang2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtlang2.Size = New System.Drawing.Size(275, 121)
        Me.txtlang2.TabIndex = 41
        Me.txtlang2.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.riversed)
        Me.Panel1.Controls.Add(Me.rdNormal)
        Me.Panel1.Controls.Add(Me.rdfull)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.txtSearch)
        Me.Panel1.Location = New System.Drawing.Point(287, 98)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(275, 144)
        Me.Panel1.TabIndex = 40
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(101, 109)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 28)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Keyboard"
        '
        'rdfull
        '
        Me.rdfull.AutoSize = True
        Me.rdfull.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rdfull.Location = New System.Drawing.Point(12, 2)
        Me.rdfull.Name = "rdfull"
        Me.rdfull.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdfull.Size = New System.Drawing.Size(99, 32)
        Me.rdfull.TabIndex = 12
        Me.rdfull.Text = "وڌيڪ ڳولا"
        Me.rdfull.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(174, 106)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 35)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "ڳول"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(11, 60)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSearch.Size = New System.Drawing.Size(260, 40)
        Me.txtSearch.TabIndex = 6
        Me.txtSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.k14)
        Me.GroupBox2.Controls.Add(Me.k52)
        Me.GroupBox2.Controls.Add(Me.k51)
        Me.GroupBox2.Controls.Add(Me.k50)
        Me.GroupBox2.Controls.Add(Me.k49)
        Me.GroupBox2.Controls.Add(Me.k48)
        Me.GroupBox2.Controls.Add(Me.k47)
        Me.GroupBox2.Controls.Add(Me.k46)
        Me.GroupBox2.Controls.Add(Me.k45)
        Me.GroupBox2.Controls.Add(Me.k44)
        Me.GroupBox2.Controls.Add(Me.k43)
        Me.GroupBox2.Controls.Add(Me.k40)
        Me.GroupBox2.Controls.Add(Me.k39)
        Me.GroupBox2.Controls.Add(Me.k38)
        Me.GroupBox2.Controls.Add(Me.k37)
        Me.GroupBox2.Controls.Add(Me.k36)
        Me.GroupBox2.Controls.Add(Me.k35)
        Me.GroupBox2.Controls.Add(Me.k34)
        Me.GroupBox2.Controls.Add(Me.k33)
        Me.GroupBox2.Controls.Add(Me.k32)
        Me.GroupBox2.Controls.Add(Me.k31)
        Me.GroupBox2.Controls.Add(Me.k30)
        Me.GroupBox2.Controls.Add(Me.k13)
        Me.GroupBox2.Controls.Add(Me.k12)
        Me.GroupBox2.Controls.Add(Me.k11)
        Me.GroupBox2.Controls.Add(Me.k10)
        Me.GroupBox2.Controls.Add(Me.k9)
        Me.GroupBox2.Controls.Add(Me.k8)
        Me.GroupBox2.Controls.Add(Me.k7)
        Me.GroupBox2.Controls.Add(Me.k6)
        Me.GroupBox2.Controls.Add(Me.k5)
        Me.GroupBox2.Controls.Add(Me.k4)
        Me.GroupBox2.Controls.Add(Me.k3)
        Me.GroupBox2.Controls.Add(Me.k2)
        Me.GroupBox2.Controls.Add(Me.k1)
        Me.GroupBox2.Controls.Add(Me.k28)
        Me.GroupBox2.Controls.Add(Me.k27)
        Me.GroupBox2.Controls.Add(Me.k26)
        Me.GroupBox2.Controls.Add(Me.k25)
        Me.GroupBox2.Controls.Add(Me.k24)
        Me.GroupBox2.Controls.Add(Me.k23)
        Me.GroupBox2.Controls.Add(Me.k22)
        Me.GroupBox2.Controls.Add(Me.k21)
        Me.GroupBox2.Controls.Add(Me.k20)
        Me.GroupBox2.Controls.Add(Me.k19)
        Me.GroupBox2.Controls.Add(Me.k18)
        Me.GroupBox2.Controls.Add(Me.k17)
        Me.GroupBox2.Controls.Add(Me.k16)
        Me.GroupBox2.Controls.Add(Me.k54)
        Me.GroupBox2.Controls.Add(Me.k53)
        Me.GroupBox2.Controls.Add(Me.k42)
        Me.GroupBox2.Controls.Add(Me.k41)
        Me.GroupBox2.Controls.Add(Me.k29)
        Me.GroupBox2.Controls.Add(Me.k15)
        Me.GroupBox2.Location = New System.Drawing.Point(203, 245)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(365, 152)
        Me.GroupBox2.TabIndex = 121
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Keyboard"
        Me.GroupBox2.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(300, 118)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 28)
        Me.Label10.TabIndex = 118
        Me.Label10.Text = "Close X"
        '
        'k14
        '
        Me.k14.Appearance = System.Windows.Forms.Appearance.Button
        Me.k14.Location = New System.Drawing.Point(323, 14)
        Me.k14.Name = "k14"
        Me.k14.Size = New System.Drawing.Size(34, 23)
        Me.k14.TabIndex = 117
        Me.k14.Text = "<--"
        Me.k14.UseVisualStyleBackColor = True
        '
        'k52
        '
        Me.k52.Location = New System.Drawing.Point(271, 89)
        Me.k52.Name = "k52"
        Me.k52.Size = New System.Drawing.Size(22, 23)
        Me.k52.TabIndex = 116
        Me.k52.UseVisualStyleBackColor = True
        '
        'k51
        '
        Me.k51.Location = New System.Drawing.Point(247, 89)
        Me.k51.Name = "k51"
        Me.k51.Size = New System.Drawing.Size(22, 23)
        Me.k51.TabIndex = 115
        Me.k51.UseVisualStyleBackColor = True
        '
        'k50
        '
        Me.k50.Location = New System.Drawing.Point(223, 89)
        Me.k50.Name = "k50"
        Me.k50.Size = New System.Drawing.Size(22, 23)
        Me.k50.TabIndex = 114
        Me.k50.UseVisualStyleBackColor = True
        '
        'k49
        '
        Me.k49.Location = New System.Drawing.Point(199, 89)
        Me.k49.Name = "k49"
        Me.k49.Size = New System.Drawing.Size(22, 23)
        Me.k49.TabIndex = 113
        Me.k49.UseVisualStyleBackColor = True
        '
        'k48
        '
        Me.k48.Location = New System.Drawing.Point(175, 89)
        Me.k48.Name = "k48"
        Me.k48.Size = New System.Drawing.Size(22, 23)
        Me.k48.TabIndex = 112
        Me.k48.UseVisualStyleBackColor = True
        '
        'k47
        '
        Me.k47.Location = New System.Drawing.Point(151, 89)
        Me.k47.Name = "k47"
        Me.k47.Size = New System.Drawing.Size(22, 23)
        Me.k47.TabIndex = 111
        Me.k47.UseVisualStyleBackColor = True
        '
        'k46
        '
        Me.k46.Location = New System.Drawing.Point(127, 89)
        Me.k46.Name = "k46"
        Me.k46.Size = New System.Drawing.Size(22, 23)
        Me.k46.TabIndex = 110
        Me.k46.UseVisualStyleBackColor = True
        '
        'k45
        '
        Me.k45.Location = New System.Drawing.Point(103, 89)
        Me.k45.Name = "k45"
        Me.k45.Size = New System.Drawing.Size(22, 23)
        Me.k45.TabIndex = 109
        Me.k45.UseVisualStyleBackColor = True
        '
        'k44
        '
        Me.k44.Location = New System.Drawing.Point(79, 89)
        Me.k44.Name = "k44"
        Me.k44.Size = New System.Drawing.Size(22, 23)
        Me.k44.TabIndex = 108
        Me.k44.UseVisualStyleBackColor = True
        '
        'k43
        '
        Me.k43.Location = New System.Drawing.Point(55, 89)
        Me.k43.Name = "k43"
        Me.k43.Size = New System.Drawing.Size(22, 23)
        Me.k43.TabIndex = 107
        Me.k43.UseVisualStyleBackColor = True
        '
        'k40
        '
        Me.k40.Location = New System.Drawing.Point(288, 64)
        Me.k40.Name = "k40"
        Me.k40.Size = New System.Drawing.Size(22, 23)
        Me.k40.TabIndex = 106
        Me.k40.UseVisualStyleBackColor = True
        '
        'k39
        '
        Me.k39.Location = New System.Drawing.Point(264, 64)
        Me.k39.Name = "k39"
        Me.k39.Size = New System.Drawing.Size(22, 23)
        Me.k39.TabIndex = 105
        Me.k39.UseVisualStyleBackColor = True
        '
        'k38
        '
        Me.k38.Location = New System.Drawing.Point(240, 64)
        Me.k38.Name = "k38"
        Me.k38.Size = New System.Drawing.Size(22, 23)
        Me.k38.TabIndex = 104
        Me.k38.UseVisualStyleBackColor = True
        '
        'k37
        '
        Me.k37.Location = New System.Drawing.Point(216, 64)
        Me.k37.Name = "k37"
        Me.k37.Size = New System.Drawing.Size(22, 23)
        Me.k37.TabIndex = 103
        Me.k37.UseVisualStyleBackColor = True
        '
        'k36
        '
        Me.k36.Location = New System.Drawing.Point(192, 64)
        Me.k36.Name = "k36"
        Me.k36.Size = New System.Drawing.Size(22, 23)
        Me.k36.TabIndex = 102
        Me.k36.UseVisualStyleBackColor = True
        '
        'k35
        '
        Me.k35.Location = New System.Drawing.Point(168, 64)
        Me.k35.Name = "k35"
        Me.k35.Size = New System.Drawing.Size(22, 23)
        Me.k35.TabIndex = 101
        Me.k35.UseVisualStyleBackColor = True
        '
        'k34
        '
        Me.k34.Location = New System.Drawing.Point(144, 64)
        Me.k34.Name = "k34"
        Me.k34.Size = New System.Drawing.Size(22, 23)
        Me.k34.TabIndex = 100
        Me.k34.UseVisualStyleBackColor = True
        '
        'k33
        '
        Me.k33.Location = New System.Drawing.Point(120, 64)
        Me.k33.Name = "k33"
        Me.k33.Size = New System.Drawing.Size(22, 23)
        Me.k33.TabIndex = 99
        Me.k33.UseVisualStyleBackColor = True
        '
        'k32
        '
        Me.k32.Location = New System.Drawing.Point(96, 64)
        Me.k32.Name = "k32"
        Me.k32.Size = New System.Drawing.Size(22, 23)
        Me.k32.TabIndex = 98
        Me.k32.UseVisualStyleBackColor = True
        '
        'k31
        '
        Me.k31.Location = New System.Drawing.Point(72, 64)
        Me.k31.Name = "k31"
        Me.k31.Size = New System.Drawing.Size(22, 23)
        Me.k31.TabIndex = 97
        Me.k31.UseVisualStyleBackColor = True
        '
        'k30
        '
        Me.k30.Location = New System.Drawing.Point(48, 64)
        Me.k30.Name = "k30"
        Me.k30.Size = New System.Drawing.Size(22, 23)
        Me.k30.TabIndex = 96
        Me.k30.UseVisualStyleBackColor = True
        '
        'k13
        '
        Me.k13.Location = New System.Drawing.Point(295, 15)
        Me.k13.Name = "k13"
        Me.k13.Size = New System.Drawing.Size(24, 23)
        Me.k13.TabIndex = 94
        Me.k13.UseVisualStyleBackColor = True
        '
        'k12
        '
        Me.k12.Location = New System.Drawing.Point(271, 15)
        Me.k12.Name = "k12"
        Me.k12.Size = New System.Drawing.Size(22, 23)
        Me.k12.TabIndex = 93
        Me.k12.UseVisualStyleBackColor = True
        '
        'k11
        '
        Me.k11.Location = New System.Drawing.Point(247, 15)
        Me.k11.Name = "k11"
        Me.k11.Size = New System.Drawing.Size(22, 23)
        Me.k11.TabIndex = 92
        Me.k11.UseVisualStyleBackColor = True
        '
        'k10
        '
        Me.k10.Location = New System.Drawing.Point(223, 15)
        Me.k10.Name = "k10"
        Me.k10.Size = New System.Drawing.Size(22, 23)
        Me.k10.TabIndex = 91
        Me.k10.UseVisualStyleBackColor = True
        '
        'k9
        '
        Me.k9.Location = New System.Drawing.Point(199, 15)
        Me.k9.Name = "k9"
        Me.k9.Size = New System.Drawing.Size(22, 23)
        Me.k9.TabIndex = 90
        Me.k9.UseVisualStyleBackColor = True
        '
        'k8
        '
        Me.k8.Location = New System.Drawing.Point(175, 15)
        Me.k8.Name = "k8"
        Me.k8.Size = New System.Drawing.Size(22, 23)
        Me.k8.TabIndex = 89
        Me.k8.UseVisualStyleBackColor = True
        '
        'k7
        '
        Me.k7.Location = New System.Drawing.Point(151, 15)
        Me.k7.Name = "k7"
        Me.k7.Size = New System.Drawing.Size(22, 23)
        Me.k7.TabIndex = 88
        Me.k7.UseVisualStyleBackColor = True
        '
        'k6
        '
        Me.k6.Location = New System.Drawing.Point(127, 15)
        Me.k6.Name = "k6"
        Me.k6.Size = New System.Drawing.Size(22, 23)
        Me.k6.TabIndex = 87
        Me.k6.UseVisualStyleBackColor = True
        '
        'k5
        '
        Me.k5.Location = New System.Drawing.Point(103, 15)
        Me.k5.Name = "k5"
        Me.k5.Size = New System.Drawing.Size(22, 23)
        Me.k5.TabIndex = 86
        Me.k5.UseVisualStyleBackColor = True
        '
        'k4
        '
        Me.k4.Location = New System.Drawing.Point(79, 15)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(22, 23)
        Me.k4.TabIndex = 85
        Me.k4.UseVisualStyleBackColor = True
        '
        'k3
        '
        Me.k3.Location = New System.Drawing.Point(55, 15)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(22, 23)
        Me.k3.TabIndex = 84
        Me.k3.UseVisualStyleBackColor = True
        '
        'k2
        '
        Me.k2.Location = New System.Drawing.Point(31, 15)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(22, 23)
        Me.k2.TabIndex = 83
        Me.k2.UseVisualStyleBackColor = True
        '
        'k1
        '
        Me.k1.Location = New System.Drawing.Point(7, 15)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(22, 23)
        Me.k1.TabIndex = 82
        Me.k1.UseVisualStyleBackColor = True
        '
        'k28
        '
        Me.k28.Location = New System.Drawing.Point(329, 39)
        Me.k28.Name = "k28"
        Me.k28.Size = New System.Drawing.Size(28, 23)
        Me.k28.TabIndex = 81
        Me.k28.UseVisualStyleBackColor = True
        '
        'k27
        '
        Me.k27.Location = New System.Drawing.Point(305, 39)
        Me.k27.Name = "k27"
        Me.k27.Size = New System.Drawing.Size(22, 23)
        Me.k27.TabIndex = 80
        Me.k27.UseVisualStyleBackColor = True
        '
        'k26
        '
        Me.k26.Location = New System.Drawing.Point(281, 39)
        Me.k26.Name = "k26"
        Me.k26.Size = New System.Drawing.Size(22, 23)
        Me.k26.TabIndex = 79
        Me.k26.UseVisualStyleBackColor = True
        '
        'k25
        '
        Me.k25.Location = New System.Drawing.Point(257, 39)
        Me.k25.Name = "k25"
        Me.k25.Size = New System.Drawing.Size(22, 23)
        Me.k25.TabIndex = 78
        Me.k25.UseVisualStyleBackColor = True
        '
        'k24
        '
        Me.k24.Location = New System.Drawing.Point(233, 39)
        Me.k24.Name = "k24"
        Me.k24.Size = New System.Drawing.Size(22, 23)
        Me.k24.TabIndex = 77
        Me.k24.UseVisualStyleBackColor = True
        '
        'k23
        '
        Me.k23.Location = New System.Drawing.Point(209, 39)
        Me.k23.Name = "k23"
        Me.k23.Size = New System.Drawing.Size(22, 23)
        Me.k23.TabIndex = 76
        Me.k23.UseVisualStyleBackColor = True
        '
        'k22
        '
        Me.k22.Location = New System.Drawing.Point(185, 39)
        Me.k22.Name = "k22"
        Me.k22.Size = New System.Drawing.Size(22, 23)
        Me.k22.TabIndex = 75
        Me.k22.UseVisualStyleBackColor = True
        '
        'k21
        '
        Me.k21.Location = New System.Drawing.Point(161, 39)
        Me.k21.Name = "k21"
        Me.k21.Size = New System.Drawing.Size(22, 23)
        Me.k21.TabIndex = 74
        Me.k21.UseVisualStyleBackColor = True
        '
        'k20
        '
        Me.k20.Location = New System.Drawing.Point(137, 39)
        Me.k20.Name = "k20"
        Me.k20.Size = New System.Drawing.Size(22, 23)
        Me.k20.TabIndex = 73
        Me.k20.UseVisualStyleBackColor = True
        '
        'k19
        '
        Me.k19.Location = New System.Drawing.Point(113, 39)
        Me.k19.Name = "k19"
        Me.k19.Size = New System.Drawing.Size(22, 23)
        Me.k19.TabIndex = 72
        Me.k19.UseVisualStyleBackColor = True
        '
        'k18
        '
        Me.k18.Location = New System.Drawing.Point(89, 39)
        Me.k18.Name = "k18"
        Me.k18.Size = New System.Drawing.Size(22, 23)
        Me.k18.TabIndex = 71
        Me.k18.UseVisualStyleBackColor = True
        '
        'k17
        '
        Me.k17.Location = New System.Drawing.Point(65, 39)
        Me.k17.Name = "k17"
        Me.k17.Size = New System.Drawing.Size(22, 23)
        Me.k17.TabIndex = 70
        Me.k17.UseVisualStyleBackColor = True
        '
        'k16
        '
        Me.k16.Location = New System.Drawing.Point(41, 39)
        Me.k16.Name = "k16"
        Me.k16.Size = New System.Drawing.Size(22, 23)
        Me.k16.TabIndex = 69
        Me.k16.UseVisualStyleBackColor = True
        '
        'k54
        '
        Me.k54.Appearance = System.Windows.Forms.Appearance.Button
        Me.k54.Location = New System.Drawing.Point(54, 118)
        Me.k54.Name = "k54"
        Me.k54.Size = New System.Drawing.Size(239, 23)
        Me.k54.TabIndex = 53
        Me.k54.Text = "Space"
        Me.k54.UseVisualStyleBackColor = True
        '
        'k53
        '
        Me.k53.Appearance = System.Windows.Forms.Appearance.Button
        Me.k53.Location = New System.Drawing.Point(297, 89)
        Me.k53.Name = "k53"
        Me.k53.Size = New System.Drawing.Size(59, 23)
        Me.k53.TabIndex = 52
        Me.k53.Text = "Shift"
        Me.k53.UseVisualStyleBackColor = True
        '
        'k42
        '
        Me.k42.Appearance = System.Windows.Forms.Appearance.Button
        Me.k42.Location = New System.Drawing.Point(6, 89)
        Me.k42.Name = "k42"
        Me.k42.Size = New System.Drawing.Size(47, 23)
        Me.k42.TabIndex = 41
        Me.k42.Text = "Shift"
        Me.k42.UseVisualStyleBackColor = True
        '
        'k41
        '
        Me.k41.Appearance = System.Windows.Forms.Appearance.Button
        Me.k41.Location = New System.Drawing.Point(311, 65)
        Me.k41.Name = "k41"
        Me.k41.Size = New System.Drawing.Size(45, 23)
        Me.k41.TabIndex = 40
        Me.k41.Text = "Enter"
        Me.k41.UseVisualStyleBackColor = True
        '
        'k29
        '
        Me.k29.Appearance = System.Windows.Forms.Appearance.Button
        Me.k29.Location = New System.Drawing.Point(7, 65)
        Me.k29.Name = "k29"
        Me.k29.Size = New System.Drawing.Size(40, 23)
        Me.k29.TabIndex = 28
        Me.k29.Text = "Caps"
        Me.k29.UseVisualStyleBackColor = True
        '
        'k15
        '
        Me.k15.Appearance = System.Windows.Forms.Appearance.Button
        Me.k15.Location = New System.Drawing.Point(6, 40)
        Me.k15.Name = "k15"
        Me.k15.Size = New System.Drawing.Size(34, 23)
        Me.k15.TabIndex = 14
        Me.k15.Text = "Tab"
        Me.k15.UseVisualStyleBackColor = True
        '
        'DicOffTerms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Dictionary_Of_official_terms
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(566, 550)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtlang1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lblttlcrnt2)
        Me.Controls.Add(Me.lblttlcrnt1)
        Me.Controls.Add(Me.txtlang2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(582, 588)
        Me.MinimumSize = New System.Drawing.Size(582, 588)
        Me.Name = "DicOffTerms"
        Me.Text = "Dictionary Of Official Terms"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents riversed As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rdNormal As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtlang1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblttlcrnt2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblttlcrnt1 As System.Windows.Forms.Label
    Friend WithEvents txtlang2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdfull As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents k14 As System.Windows.Forms.CheckBox
    Friend WithEvents k52 As System.Windows.Forms.Button
    Friend WithEvents k51 As System.Windows.Forms.Button
    Friend WithEvents k50 As System.Windows.Forms.Button
    Friend WithEvents k49 As System.Windows.Forms.Button
    Friend WithEvents k48 As System.Windows.Forms.Button
    Friend WithEvents k47 As System.Windows.Forms.Button
    Friend WithEvents k46 As System.Windows.Forms.Button
    Friend WithEvents k45 As System.Windows.Forms.Button
    Friend WithEvents k44 As System.Windows.Forms.Button
    Friend WithEvents k43 As System.Windows.Forms.Button
    Friend WithEvents k40 As System.Windows.Forms.Button
    Friend WithEvents k39 As System.Windows.Forms.Button
    Friend WithEvents k38 As System.Windows.Forms.Button
    Friend WithEvents k37 As System.Windows.Forms.Button
    Friend WithEvents k36 As System.Windows.Forms.Button
    Friend WithEvents k35 As System.Windows.Forms.Button
    Friend WithEvents k34 As System.Windows.Forms.Button
    Friend WithEvents k33 As System.Windows.Forms.Button
    Friend WithEvents k32 As System.Windows.Forms.Button
    Friend WithEvents k31 As System.Windows.Forms.Button
    Friend WithEvents k30 As System.Windows.Forms.Button
    Friend WithEvents k13 As System.Windows.Forms.Button
    Friend WithEvents k12 As System.Windows.Forms.Button
    Friend WithEvents k11 As System.Windows.Forms.Button
    Friend WithEvents k10 As System.Windows.Forms.Button
    Friend WithEvents k9 As System.Windows.Forms.Button
    Friend WithEvents k8 As System.Windows.Forms.Button
    Friend WithEvents k7 As System.Windows.Forms.Button
    Friend WithEvents k6 As System.Windows.Forms.Button
    Friend WithEvents k5 As System.Windows.Forms.Button
    Friend WithEvents k4 As System.Windows.Forms.Button
    Friend WithEvents k3 As System.Windows.Forms.Button
    Friend WithEvents k2 As System.Windows.Forms.Button
    Friend WithEvents k1 As System.Windows.Forms.Button
    Friend WithEvents k28 As System.Windows.Forms.Button
    Friend WithEvents k27 As System.Windows.Forms.Button
    Friend WithEvents k26 As System.Windows.Forms.Button
    Friend WithEvents k25 As System.Windows.Forms.Button
    Friend WithEvents k24 As System.Windows.Forms.Button
    Friend WithEvents k23 As System.Windows.Forms.Button
    Friend WithEvents k22 As System.Windows.Forms.Button
    Friend WithEvents k21 As System.Windows.Forms.Button
    Friend WithEvents k20 As System.Windows.Forms.Button
    Friend WithEvents k19 As System.Windows.Forms.Button
    Friend WithEvents k18 As System.Windows.Forms.Button
    Friend WithEvents k17 As System.Windows.Forms.Button
    Friend WithEvents k16 As System.Windows.Forms.Button
    Friend WithEvents k54 As System.Windows.Forms.CheckBox
    Friend WithEvents k53 As System.Windows.Forms.CheckBox
    Friend WithEvents k42 As System.Windows.Forms.CheckBox
    Friend WithEvents k41 As System.Windows.Forms.CheckBox
    Friend WithEvents k29 As System.Windows.Forms.CheckBox
    Friend WithEvents k15 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
