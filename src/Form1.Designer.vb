Partial Friend Class Form1
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.Label10_0 = New System.Windows.Forms.Label
        Me.Label10_1 = New System.Windows.Forms.Label
        Me.Label10_2 = New System.Windows.Forms.Label
        Me.Label10_3 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.CmdLabel6 = New System.Windows.Forms.Label
        Me.CmdLabel7 = New System.Windows.Forms.Label
        Me.CmdLabel8 = New System.Windows.Forms.Label
        Me.CmdLabel9 = New System.Windows.Forms.Label
        Me.CmdLabel1 = New System.Windows.Forms.Label
        Me.CmdLabel2 = New System.Windows.Forms.Label
        Me.CmdLabel10 = New System.Windows.Forms.Label
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Picture2 = New System.Windows.Forms.PictureBox
        Me.Picture3 = New System.Windows.Forms.PictureBox
        Me.Picture4 = New System.Windows.Forms.PictureBox
        Me.Picture5 = New System.Windows.Forms.PictureBox
        Me.Picture6 = New System.Windows.Forms.PictureBox
        Me.List2 = New System.Windows.Forms.ListBox
        Me.List3 = New System.Windows.Forms.ListBox
        Me.List4 = New System.Windows.Forms.ListBox
        Me.List5 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.選擇詞句記錄檔DataSet = New evtenor.選擇詞句記錄檔DataSet
        Me.狂龍自訂詞庫DataSet = New evtenor.狂龍自訂詞庫DataSet
        Me.二字詞BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.三_四字詞BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.二字詞BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.三四字詞BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.五至九字詞BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.二字詞TableAdapter = New evtenor.選擇詞句記錄檔DataSetTableAdapters.二字詞TableAdapter
        Me.三_四字詞TableAdapter = New evtenor.選擇詞句記錄檔DataSetTableAdapters.三_四字詞TableAdapter
        Me.二字詞TableAdapter1 = New evtenor.狂龍自訂詞庫DataSetTableAdapters.二字詞TableAdapter
        Me.三四字詞TableAdapter = New evtenor.狂龍自訂詞庫DataSetTableAdapters.三四字詞TableAdapter
        Me.五至九字詞TableAdapter = New evtenor.狂龍自訂詞庫DataSetTableAdapters.五至九字詞TableAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.NotifyIcon2 = New System.Windows.Forms.NotifyIcon(Me.components)
        ' Mono's NotifyIcon does not join the container it is given: joined here, the tray icons
        ' go with Form1 and are not left to finalizers that run after the window system has gone.
        Me.components.Add(Me.NotifyIcon1)
        Me.components.Add(Me.NotifyIcon2)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.二字詞BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.三_四字詞BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.二字詞BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.三四字詞BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.五至九字詞BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.Font = New System.Drawing.Font("新細明體", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Text1.Location = New System.Drawing.Point(0, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.Size = New System.Drawing.Size(231, 30)
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(0, 146)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(90, 21)
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(92, 146)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.Size = New System.Drawing.Size(90, 21)
        '
        'List1
        '
        Me.List1.Font = New System.Drawing.Font("新細明體", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.List1.Location = New System.Drawing.Point(260, 0)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(171, 139)
        '
        'Label10_0
        '
        Me.Label10_0.Location = New System.Drawing.Point(5, 29)
        Me.Label10_0.Name = "Label10_0"
        Me.Label10_0.Size = New System.Drawing.Size(27, 21)
        '
        'Label10_1
        '
        Me.Label10_1.Location = New System.Drawing.Point(32, 29)
        Me.Label10_1.Name = "Label10_1"
        Me.Label10_1.Size = New System.Drawing.Size(27, 21)
        '
        'Label10_2
        '
        Me.Label10_2.Location = New System.Drawing.Point(59, 29)
        Me.Label10_2.Name = "Label10_2"
        Me.Label10_2.Size = New System.Drawing.Size(27, 21)
        '
        'Label10_3
        '
        Me.Label10_3.Location = New System.Drawing.Point(86, 29)
        Me.Label10_3.Name = "Label10_3"
        Me.Label10_3.Size = New System.Drawing.Size(27, 21)
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("新細明體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.Location = New System.Drawing.Point(113, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("新細明體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.Location = New System.Drawing.Point(196, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 16)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("新細明體", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 20)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("新細明體", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(185, 43)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("新細明體", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 30)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(232, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 9)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(232, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 9)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(232, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 9)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(232, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 9)
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(232, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 9)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(245, 1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 15)
        Me.Label20.Text = "二字詞"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(245, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 15)
        Me.Label19.Text = "搜尋二字詞"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(245, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 15)
        Me.Label18.Text = "三四字詞"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(245, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 15)
        Me.Label17.Text = "選擇詞庫顯示區"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(245, 62)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 15)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(245, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 15)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(245, 92)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 15)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(245, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 15)
        Me.Label13.Text = "搜尋選擇詞句"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(245, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 15)
        '
        'CmdLabel6
        '
        Me.CmdLabel6.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CmdLabel6.Location = New System.Drawing.Point(184, 48)
        Me.CmdLabel6.Name = "CmdLabel6"
        Me.CmdLabel6.Size = New System.Drawing.Size(41, 19)
        Me.CmdLabel6.Text = "清除"
        '
        'CmdLabel7
        '
        Me.CmdLabel7.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CmdLabel7.Location = New System.Drawing.Point(184, 64)
        Me.CmdLabel7.Name = "CmdLabel7"
        Me.CmdLabel7.Size = New System.Drawing.Size(46, 19)
        Me.CmdLabel7.Text = "隱藏"
        '
        'CmdLabel8
        '
        Me.CmdLabel8.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CmdLabel8.Location = New System.Drawing.Point(184, 82)
        Me.CmdLabel8.Name = "CmdLabel8"
        Me.CmdLabel8.Size = New System.Drawing.Size(46, 19)
        Me.CmdLabel8.Text = "複製"
        '
        'CmdLabel9
        '
        Me.CmdLabel9.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CmdLabel9.Location = New System.Drawing.Point(184, 99)
        Me.CmdLabel9.Name = "CmdLabel9"
        Me.CmdLabel9.Size = New System.Drawing.Size(46, 19)
        Me.CmdLabel9.Text = "換色"
        '
        'CmdLabel1
        '
        Me.CmdLabel1.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CmdLabel1.Location = New System.Drawing.Point(184, 116)
        Me.CmdLabel1.Name = "CmdLabel1"
        Me.CmdLabel1.Size = New System.Drawing.Size(46, 19)
        Me.CmdLabel1.Text = "結束"
        '
        'CmdLabel2
        '
        Me.CmdLabel2.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CmdLabel2.Location = New System.Drawing.Point(224, 50)
        Me.CmdLabel2.Name = "CmdLabel2"
        Me.CmdLabel2.Size = New System.Drawing.Size(15, 19)
        Me.CmdLabel2.Text = "版"
        '
        'CmdLabel10
        '
        Me.CmdLabel10.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CmdLabel10.Location = New System.Drawing.Point(231, 69)
        Me.CmdLabel10.Name = "CmdLabel10"
        Me.CmdLabel10.Size = New System.Drawing.Size(14, 19)
        Me.CmdLabel10.Text = "窗"
        '
        'Picture1
        '
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Visible = False
        '
        'Picture2
        '
        Me.Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Visible = False
        '
        'Picture3
        '
        Me.Picture3.Image = CType(resources.GetObject("Picture3.Image"), System.Drawing.Image)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.Visible = False
        '
        'Picture4
        '
        Me.Picture4.Image = CType(resources.GetObject("Picture4.Image"), System.Drawing.Image)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.Visible = False
        '
        'Picture5
        '
        Me.Picture5.Image = CType(resources.GetObject("Picture5.Image"), System.Drawing.Image)
        Me.Picture5.Name = "Picture5"
        Me.Picture5.Visible = False
        '
        'Picture6
        '
        Me.Picture6.Image = CType(resources.GetObject("Picture6.Image"), System.Drawing.Image)
        Me.Picture6.Name = "Picture6"
        Me.Picture6.Visible = False
        '
        'List2
        '
        Me.List2.Name = "List2"
        Me.List2.Visible = False
        '
        'List3
        '
        Me.List3.Name = "List3"
        Me.List3.Visible = False
        '
        'List4
        '
        Me.List4.Name = "List4"
        Me.List4.Visible = False
        '
        'List5
        '
        Me.List5.Name = "List5"
        Me.List5.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Visible = False
        '
        'ListBox5
        '
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Visible = False
        '
        'ListBox6
        '
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Visible = False
        '
        'Text4
        '
        Me.Text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.二字詞BindingSource, "Word", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Text4.Name = "Text4"
        ' Mono binds a box only once it has a window, and a box hidden before the form shows gets
        ' none: Text4 and Text6 are made before hiding, so a word set in them reaches its row.
        Me.Text4.CreateControl()
        Me.Text4.Visible = False
        '
        'Text5
        '
        Me.Text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.二字詞BindingSource, "Code", True))
        Me.Text5.Name = "Text5"
        Me.Text5.Visible = False
        '
        'Text6
        '
        Me.Text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.三_四字詞BindingSource, "Word", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Text6.Name = "Text6"
        Me.Text6.CreateControl()
        Me.Text6.Visible = False
        '
        'Text7
        '
        Me.Text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.三_四字詞BindingSource, "Code", True))
        Me.Text7.Name = "Text7"
        Me.Text7.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.二字詞BindingSource1, "Word", True))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.二字詞BindingSource1, "Code", True))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.三四字詞BindingSource1, "Word", True))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.三四字詞BindingSource1, "Code", True))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.五至九字詞BindingSource, "Word", True))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.五至九字詞BindingSource, "Code", True))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Visible = False
        '
        '二字詞BindingSource
        '
        Me.二字詞BindingSource.DataMember = "二字詞"
        Me.二字詞BindingSource.DataSource = Me.選擇詞句記錄檔DataSet
        '
        '三_四字詞BindingSource
        '
        Me.三_四字詞BindingSource.DataMember = "三_四字詞"
        Me.三_四字詞BindingSource.DataSource = Me.選擇詞句記錄檔DataSet
        '
        '二字詞BindingSource1
        '
        Me.二字詞BindingSource1.DataMember = "二字詞"
        Me.二字詞BindingSource1.DataSource = Me.狂龍自訂詞庫DataSet
        '
        '三四字詞BindingSource1
        '
        Me.三四字詞BindingSource1.DataMember = "三四字詞"
        Me.三四字詞BindingSource1.DataSource = Me.狂龍自訂詞庫DataSet
        '
        '五至九字詞BindingSource
        '
        Me.五至九字詞BindingSource.DataMember = "五至九字詞"
        Me.五至九字詞BindingSource.DataSource = Me.狂龍自訂詞庫DataSet
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Visible = True
        '
        'NotifyIcon2
        '
        Me.NotifyIcon2.Icon = CType(resources.GetObject("NotifyIcon2.Icon"), System.Drawing.Icon)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(435, 173)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.Label10_0)
        Me.Controls.Add(Me.Label10_1)
        Me.Controls.Add(Me.Label10_2)
        Me.Controls.Add(Me.Label10_3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CmdLabel6)
        Me.Controls.Add(Me.CmdLabel7)
        Me.Controls.Add(Me.CmdLabel8)
        Me.Controls.Add(Me.CmdLabel9)
        Me.Controls.Add(Me.CmdLabel1)
        Me.Controls.Add(Me.CmdLabel2)
        Me.Controls.Add(Me.CmdLabel10)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Picture2)
        Me.Controls.Add(Me.Picture3)
        Me.Controls.Add(Me.Picture4)
        Me.Controls.Add(Me.Picture5)
        Me.Controls.Add(Me.Picture6)
        Me.Controls.Add(Me.List2)
        Me.Controls.Add(Me.List3)
        Me.Controls.Add(Me.List4)
        Me.Controls.Add(Me.List5)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.ListBox6)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Form1"
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.二字詞BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.三_四字詞BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.二字詞BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.三四字詞BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.五至九字詞BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
