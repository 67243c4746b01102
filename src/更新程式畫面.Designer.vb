<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 更新程式畫面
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(更新程式畫面))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.安裝位置 = New System.Windows.Forms.TextBox()
        Me.瀏覽 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.下一步 = New System.Windows.Forms.Button()
        Me.取消 = New System.Windows.Forms.Button()
        Me.上一步 = New System.Windows.Forms.Button()
        Me.安裝位置框 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.正在安裝框 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.進度條 = New System.Windows.Forms.ProgressBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.確認安裝框 = New System.Windows.Forms.Panel()
        Me.安裝清單 = New System.Windows.Forms.RichTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.開始安裝 = New System.Windows.Forms.Button()
        Me.檔案名稱列表 = New System.Windows.Forms.ListBox()
        Me.安裝完成框 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.安裝位置顯示 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.完成 = New System.Windows.Forms.Button()
        Me.安裝失敗框 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.更新失敗原因 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.瀏覽對話盒 = New System.Windows.Forms.FolderBrowserDialog()
        Me.安裝精靈框 = New System.Windows.Forms.Panel()
        Me.起始取消 = New System.Windows.Forms.Button()
        Me.起始安裝 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.安裝位置框.SuspendLayout()
        Me.正在安裝框.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.確認安裝框.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.安裝完成框.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.安裝失敗框.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.安裝精靈框.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(536, 68)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(18, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(332, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "選擇                   程式所在資料夾"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(465, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 58)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(331, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "選擇更新程式更新 帳務小管家E-Money 應用程式的位置。"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(-2, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(655, 4)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(513, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "更新程式將會把 帳務小管家E-Money 的程式更新檔更新至下列資料夾內的應用程式檔案。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(488, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "若要在此資料夾中安裝，請按「下一步」繼續。若要安裝至不同資料夾，請在下方文"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(281, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "字方塊輸入資料夾位置或按 [瀏覽] 選擇資料夾。"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "資料夾(F)"
        '
        '安裝位置
        '
        Me.安裝位置.Font = New System.Drawing.Font("細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.安裝位置.Location = New System.Drawing.Point(18, 211)
        Me.安裝位置.Name = "安裝位置"
        Me.安裝位置.Size = New System.Drawing.Size(389, 23)
        Me.安裝位置.TabIndex = 9
        Me.安裝位置.Text = "C:\"
        '
        '瀏覽
        '
        Me.瀏覽.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.瀏覽.Location = New System.Drawing.Point(410, 207)
        Me.瀏覽.Name = "瀏覽"
        Me.瀏覽.Size = New System.Drawing.Size(94, 32)
        Me.瀏覽.TabIndex = 10
        Me.瀏覽.Text = "瀏覽(&R)..."
        Me.瀏覽.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(-15, 305)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(655, 4)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        '
        '下一步
        '
        Me.下一步.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.下一步.Location = New System.Drawing.Point(424, 315)
        Me.下一步.Name = "下一步"
        Me.下一步.Size = New System.Drawing.Size(94, 32)
        Me.下一步.TabIndex = 12
        Me.下一步.Text = "下一步(B) >"
        Me.下一步.UseVisualStyleBackColor = True
        '
        '取消
        '
        Me.取消.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.取消.Location = New System.Drawing.Point(224, 315)
        Me.取消.Name = "取消"
        Me.取消.Size = New System.Drawing.Size(94, 32)
        Me.取消.TabIndex = 13
        Me.取消.Text = "取消(C)"
        Me.取消.UseVisualStyleBackColor = True
        '
        '上一步
        '
        Me.上一步.Enabled = False
        Me.上一步.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.上一步.Location = New System.Drawing.Point(324, 315)
        Me.上一步.Name = "上一步"
        Me.上一步.Size = New System.Drawing.Size(94, 32)
        Me.上一步.TabIndex = 14
        Me.上一步.Text = "< 上一步(B)"
        Me.上一步.UseVisualStyleBackColor = True
        '
        '安裝位置框
        '
        Me.安裝位置框.Controls.Add(Me.Label7)
        Me.安裝位置框.Controls.Add(Me.Label9)
        Me.安裝位置框.Controls.Add(Me.Label1)
        Me.安裝位置框.Controls.Add(Me.PictureBox2)
        Me.安裝位置框.Controls.Add(Me.Label2)
        Me.安裝位置框.Controls.Add(Me.GroupBox1)
        Me.安裝位置框.Controls.Add(Me.Label3)
        Me.安裝位置框.Controls.Add(Me.瀏覽)
        Me.安裝位置框.Controls.Add(Me.Label4)
        Me.安裝位置框.Controls.Add(Me.安裝位置)
        Me.安裝位置框.Controls.Add(Me.Label5)
        Me.安裝位置框.Controls.Add(Me.Label6)
        Me.安裝位置框.Controls.Add(Me.PictureBox1)
        Me.安裝位置框.Location = New System.Drawing.Point(569, 0)
        Me.安裝位置框.Name = "安裝位置框"
        Me.安裝位置框.Size = New System.Drawing.Size(539, 305)
        Me.安裝位置框.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label14.Location = New System.Drawing.Point(18, 110)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 13)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "安裝位置。"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label13.Location = New System.Drawing.Point(18, 89)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(488, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "請確認安裝位置後按下「下一步」按鈕進行安裝，或按「上一步」按鈕重新選擇程式"
        '
        '正在安裝框
        '
        Me.正在安裝框.Controls.Add(Me.Label20)
        Me.正在安裝框.Controls.Add(Me.Label18)
        Me.正在安裝框.Controls.Add(Me.進度條)
        Me.正在安裝框.Controls.Add(Me.Label15)
        Me.正在安裝框.Controls.Add(Me.PictureBox5)
        Me.正在安裝框.Controls.Add(Me.Label16)
        Me.正在安裝框.Controls.Add(Me.GroupBox4)
        Me.正在安裝框.Controls.Add(Me.PictureBox6)
        Me.正在安裝框.Location = New System.Drawing.Point(571, 354)
        Me.正在安裝框.Name = "正在安裝框"
        Me.正在安裝框.Size = New System.Drawing.Size(539, 305)
        Me.正在安裝框.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label20.Location = New System.Drawing.Point(15, 89)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(172, 13)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "正在更新 帳務小管家E-Money"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label18.Location = New System.Drawing.Point(15, 125)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "請稍候..."
        '
        '進度條
        '
        Me.進度條.Location = New System.Drawing.Point(18, 152)
        Me.進度條.Name = "進度條"
        Me.進度條.Size = New System.Drawing.Size(492, 20)
        Me.進度條.TabIndex = 20
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(18, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 16)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "正在更新"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(465, 7)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(60, 58)
        Me.PictureBox5.TabIndex = 2
        Me.PictureBox5.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label16.Location = New System.Drawing.Point(38, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(124, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "開始進行軟體更新。"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(-2, 66)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(655, 4)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(536, 68)
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        '確認安裝框
        '
        Me.確認安裝框.Controls.Add(Me.安裝清單)
        Me.確認安裝框.Controls.Add(Me.Label12)
        Me.確認安裝框.Controls.Add(Me.PictureBox7)
        Me.確認安裝框.Controls.Add(Me.Label14)
        Me.確認安裝框.Controls.Add(Me.Label19)
        Me.確認安裝框.Controls.Add(Me.GroupBox5)
        Me.確認安裝框.Controls.Add(Me.PictureBox8)
        Me.確認安裝框.Controls.Add(Me.Label13)
        Me.確認安裝框.Location = New System.Drawing.Point(1, 353)
        Me.確認安裝框.Name = "確認安裝框"
        Me.確認安裝框.Size = New System.Drawing.Size(539, 305)
        Me.確認安裝框.TabIndex = 19
        '
        '安裝清單
        '
        Me.安裝清單.BackColor = System.Drawing.Color.WhiteSmoke
        Me.安裝清單.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.安裝清單.Location = New System.Drawing.Point(20, 136)
        Me.安裝清單.Name = "安裝清單"
        Me.安裝清單.ReadOnly = True
        Me.安裝清單.Size = New System.Drawing.Size(483, 164)
        Me.安裝清單.TabIndex = 18
        Me.安裝清單.Text = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(18, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 16)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "確認更新"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(465, 7)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(60, 58)
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.Location = New System.Drawing.Point(38, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(331, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "安裝程式將開始更新 帳務小管家E-Money 到您的電腦中。"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(-2, 66)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(655, 4)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(536, 68)
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        '開始安裝
        '
        Me.開始安裝.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.開始安裝.Location = New System.Drawing.Point(1, 311)
        Me.開始安裝.Name = "開始安裝"
        Me.開始安裝.Size = New System.Drawing.Size(94, 32)
        Me.開始安裝.TabIndex = 20
        Me.開始安裝.Text = "更新(U)"
        Me.開始安裝.UseVisualStyleBackColor = True
        Me.開始安裝.Visible = False
        '
        '檔案名稱列表
        '
        Me.檔案名稱列表.FormattingEnabled = True
        Me.檔案名稱列表.ItemHeight = 12
        Me.檔案名稱列表.Location = New System.Drawing.Point(1138, 583)
        Me.檔案名稱列表.Name = "檔案名稱列表"
        Me.檔案名稱列表.Size = New System.Drawing.Size(155, 172)
        Me.檔案名稱列表.TabIndex = 21
        Me.檔案名稱列表.Visible = False
        '
        '安裝完成框
        '
        Me.安裝完成框.Controls.Add(Me.Label26)
        Me.安裝完成框.Controls.Add(Me.Label8)
        Me.安裝完成框.Controls.Add(Me.安裝位置顯示)
        Me.安裝完成框.Controls.Add(Me.Label21)
        Me.安裝完成框.Controls.Add(Me.PictureBox9)
        Me.安裝完成框.Controls.Add(Me.Label22)
        Me.安裝完成框.Controls.Add(Me.GroupBox6)
        Me.安裝完成框.Controls.Add(Me.Label23)
        Me.安裝完成框.Controls.Add(Me.Label24)
        Me.安裝完成框.Controls.Add(Me.Label25)
        Me.安裝完成框.Controls.Add(Me.PictureBox10)
        Me.安裝完成框.Location = New System.Drawing.Point(2, 664)
        Me.安裝完成框.Name = "安裝完成框"
        Me.安裝完成框.Size = New System.Drawing.Size(539, 305)
        Me.安裝完成框.TabIndex = 22
        Me.安裝完成框.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(15, 242)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(287, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "或複製整個安裝程式資料夾進行完整資料備份"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(15, 219)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(483, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "如要移除應用程式您可直接刪除安裝的應用程式資料夾，不需另外移除安裝。"
        '
        '安裝位置顯示
        '
        Me.安裝位置顯示.AutoSize = True
        Me.安裝位置顯示.Font = New System.Drawing.Font("細明體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.安裝位置顯示.Location = New System.Drawing.Point(15, 119)
        Me.安裝位置顯示.Name = "安裝位置顯示"
        Me.安裝位置顯示.Size = New System.Drawing.Size(97, 13)
        Me.安裝位置顯示.TabIndex = 8
        Me.安裝位置顯示.Text = "更新位置顯示"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(18, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(76, 16)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "更新完成"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(465, 7)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(60, 58)
        Me.PictureBox9.TabIndex = 2
        Me.PictureBox9.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label22.Location = New System.Drawing.Point(38, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(137, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "應用程式已完成更新。"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(-2, 66)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(655, 4)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label23.Location = New System.Drawing.Point(15, 89)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(318, 13)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "更新程式已將 帳務小管家E-Money 更新在您的電腦中的"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label24.Location = New System.Drawing.Point(15, 149)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(254, 13)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "您可以選擇程式的圖示來執行該應用程式。"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label25.Location = New System.Drawing.Point(15, 277)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(177, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "並按 [完成] 以結束安裝程式。"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(536, 68)
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        '完成
        '
        Me.完成.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.完成.Location = New System.Drawing.Point(100, 311)
        Me.完成.Name = "完成"
        Me.完成.Size = New System.Drawing.Size(94, 32)
        Me.完成.TabIndex = 23
        Me.完成.Text = "完成(C)"
        Me.完成.UseVisualStyleBackColor = True
        Me.完成.Visible = False
        '
        '安裝失敗框
        '
        Me.安裝失敗框.Controls.Add(Me.Label27)
        Me.安裝失敗框.Controls.Add(Me.更新失敗原因)
        Me.安裝失敗框.Controls.Add(Me.Label30)
        Me.安裝失敗框.Controls.Add(Me.PictureBox11)
        Me.安裝失敗框.Controls.Add(Me.Label31)
        Me.安裝失敗框.Controls.Add(Me.GroupBox7)
        Me.安裝失敗框.Controls.Add(Me.Label32)
        Me.安裝失敗框.Controls.Add(Me.PictureBox12)
        Me.安裝失敗框.Location = New System.Drawing.Point(571, 665)
        Me.安裝失敗框.Name = "安裝失敗框"
        Me.安裝失敗框.Size = New System.Drawing.Size(539, 305)
        Me.安裝失敗框.TabIndex = 24
        Me.安裝失敗框.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 277)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(177, 13)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "請按 [完成] 以結束安裝程式。"
        '
        '更新失敗原因
        '
        Me.更新失敗原因.AutoSize = True
        Me.更新失敗原因.Font = New System.Drawing.Font("細明體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.更新失敗原因.ForeColor = System.Drawing.Color.Maroon
        Me.更新失敗原因.Location = New System.Drawing.Point(15, 119)
        Me.更新失敗原因.Name = "更新失敗原因"
        Me.更新失敗原因.Size = New System.Drawing.Size(97, 13)
        Me.更新失敗原因.TabIndex = 8
        Me.更新失敗原因.Text = "更新失敗原因"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(18, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(76, 16)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "更新失敗"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(465, 7)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(60, 58)
        Me.PictureBox11.TabIndex = 2
        Me.PictureBox11.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label31.Location = New System.Drawing.Point(38, 41)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(137, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "應用程式未完成更新。"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(-2, 66)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(655, 4)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label32.Location = New System.Drawing.Point(15, 89)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(111, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "更新程式更新失敗"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(536, 68)
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        '安裝精靈框
        '
        Me.安裝精靈框.Controls.Add(Me.Label33)
        Me.安裝精靈框.Controls.Add(Me.Label28)
        Me.安裝精靈框.Controls.Add(Me.起始取消)
        Me.安裝精靈框.Controls.Add(Me.起始安裝)
        Me.安裝精靈框.Controls.Add(Me.GroupBox9)
        Me.安裝精靈框.Controls.Add(Me.Label29)
        Me.安裝精靈框.Controls.Add(Me.PictureBox13)
        Me.安裝精靈框.Controls.Add(Me.GroupBox8)
        Me.安裝精靈框.Controls.Add(Me.Label34)
        Me.安裝精靈框.Controls.Add(Me.Label35)
        Me.安裝精靈框.Controls.Add(Me.Label36)
        Me.安裝精靈框.Controls.Add(Me.Label37)
        Me.安裝精靈框.Controls.Add(Me.PictureBox14)
        Me.安裝精靈框.Location = New System.Drawing.Point(0, 0)
        Me.安裝精靈框.Name = "安裝精靈框"
        Me.安裝精靈框.Size = New System.Drawing.Size(539, 354)
        Me.安裝精靈框.TabIndex = 25
        '
        '起始取消
        '
        Me.起始取消.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.起始取消.Location = New System.Drawing.Point(324, 315)
        Me.起始取消.Name = "起始取消"
        Me.起始取消.Size = New System.Drawing.Size(94, 32)
        Me.起始取消.TabIndex = 22
        Me.起始取消.Text = "取消(C)"
        Me.起始取消.UseVisualStyleBackColor = True
        '
        '起始安裝
        '
        Me.起始安裝.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.起始安裝.Location = New System.Drawing.Point(424, 315)
        Me.起始安裝.Name = "起始安裝"
        Me.起始安裝.Size = New System.Drawing.Size(94, 32)
        Me.起始安裝.TabIndex = 21
        Me.起始安裝.Text = "更新(U)"
        Me.起始安裝.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(-58, 305)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(655, 4)
        Me.GroupBox9.TabIndex = 12
        Me.GroupBox9.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(18, 13)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(349, 16)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "歡迎使用                   系統更新精靈"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(465, 7)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(60, 58)
        Me.PictureBox13.TabIndex = 2
        Me.PictureBox13.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(-2, 66)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(655, 4)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label34.Location = New System.Drawing.Point(15, 89)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(331, 13)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "這個精靈將指示您完成 帳務小管家E-Money 的更新進程。"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label35.Location = New System.Drawing.Point(15, 125)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(488, 13)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "在開始更新之前，建議先關閉其它所有應用程式。這將允許「更新程式」更新指定的"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label36.Location = New System.Drawing.Point(15, 149)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(241, 13)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "系統檔案，而不需要重新啟動您的電腦。"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label37.Location = New System.Drawing.Point(15, 186)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(194, 13)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "按一下 [更新(U)] 開始安裝進程。"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(536, 68)
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(187, 13)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 16)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "E-Money"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Teal
        Me.Label28.Location = New System.Drawing.Point(94, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(93, 16)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "帳務小管家"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(153, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 16)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "E-Money"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Teal
        Me.Label9.Location = New System.Drawing.Point(60, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 16)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "帳務小管家"
        '
        '更新程式畫面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 355)
        Me.Controls.Add(Me.安裝精靈框)
        Me.Controls.Add(Me.安裝失敗框)
        Me.Controls.Add(Me.完成)
        Me.Controls.Add(Me.安裝完成框)
        Me.Controls.Add(Me.檔案名稱列表)
        Me.Controls.Add(Me.開始安裝)
        Me.Controls.Add(Me.確認安裝框)
        Me.Controls.Add(Me.正在安裝框)
        Me.Controls.Add(Me.安裝位置框)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.下一步)
        Me.Controls.Add(Me.上一步)
        Me.Controls.Add(Me.取消)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "更新程式畫面"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "帳務小管家 E-Money 安裝程式"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.安裝位置框.ResumeLayout(False)
        Me.安裝位置框.PerformLayout()
        Me.正在安裝框.ResumeLayout(False)
        Me.正在安裝框.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.確認安裝框.ResumeLayout(False)
        Me.確認安裝框.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.安裝完成框.ResumeLayout(False)
        Me.安裝完成框.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.安裝失敗框.ResumeLayout(False)
        Me.安裝失敗框.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.安裝精靈框.ResumeLayout(False)
        Me.安裝精靈框.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents 安裝位置 As TextBox
    Friend WithEvents 瀏覽 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents 下一步 As Button
    Friend WithEvents 取消 As Button
    Friend WithEvents 上一步 As Button
    Friend WithEvents 安裝位置框 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents 正在安裝框 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label16 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents 進度條 As ProgressBar
    Friend WithEvents Label20 As Label
    Friend WithEvents 確認安裝框 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Label19 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents 安裝清單 As RichTextBox
    Friend WithEvents 開始安裝 As Button
    Friend WithEvents 檔案名稱列表 As ListBox
    Friend WithEvents 安裝完成框 As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents 完成 As Button
    Friend WithEvents 安裝位置顯示 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents 安裝失敗框 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents 更新失敗原因 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents Label31 As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label32 As Label
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents 瀏覽對話盒 As FolderBrowserDialog
    Friend WithEvents 安裝精靈框 As Panel
    Friend WithEvents Label29 As Label
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents 起始安裝 As Button
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents 起始取消 As Button
    Friend WithEvents Label33 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
End Class
