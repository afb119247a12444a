Partial Class frmNamuna9
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNamuna9))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'btnPrintGenSut
        '
        Me.btnPrintGenSut.Image = CType(resources.GetObject("btnPrintGenSut.Image"), System.Drawing.Image)
        Me.btnPrintGenSut.Location = New System.Drawing.Point(104, 3)
        Me.btnPrintGenSut.Name = "btnPrintGenSut"
        Me.btnPrintGenSut.Size = New System.Drawing.Size(88, 31)
        Me.btnPrintGenSut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintGenSut.TabIndex = 122
        Me.btnPrintGenSut.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(10, 38)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 121
        Me.PictureBox35.TabStop = False
        Me.PictureBox35.Visible = False
        '
        'btnPrint9AllSut
        '
        Me.btnPrint9AllSut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9AllSut.Image = CType(resources.GetObject("btnPrint9AllSut.Image"), System.Drawing.Image)
        Me.btnPrint9AllSut.Location = New System.Drawing.Point(10, 3)
        Me.btnPrint9AllSut.Name = "btnPrint9AllSut"
        Me.btnPrint9AllSut.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9AllSut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9AllSut.TabIndex = 120
        Me.btnPrint9AllSut.TabStop = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Navy
        Me.Label80.Location = New System.Drawing.Point(38, 171)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(50, 20)
        Me.Label80.TabIndex = 161
        Me.Label80.Text = "रेगुलर :"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label86)
        Me.Panel20.Controls.Add(Me.btnPrint9AllParolaWithSafaiBigSpacePG2)
        Me.Panel20.Controls.Add(Me.Panel22)
        Me.Panel20.Controls.Add(Me.btnPrint9AllParolaWithSafaiBigSpace)
        Me.Panel20.Controls.Add(Me.Panel26)
        Me.Panel20.Controls.Add(Me.Panel30)
        Me.Panel20.Controls.Add(Me.PictureBox14)
        Me.Panel20.Controls.Add(Me.PictureBox16)
        Me.Panel20.Controls.Add(Me.imgPrint9KVishehPaniWithSafai)
        Me.Panel20.Controls.Add(Me.PictureBox22)
        Me.Panel20.Controls.Add(Me.PictureBox25)
        Me.Panel20.Controls.Add(Me.btnPrint9GenVisheshPani)
        Me.Panel20.Controls.Add(Me.PictureBox27)
        Me.Panel20.Controls.Add(Me.btnPrint9AllParolaWithSafai)
        Me.Panel20.Location = New System.Drawing.Point(90, 434)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(385, 107)
        Me.Panel20.TabIndex = 159
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(291, 1)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(91, 36)
        Me.Label86.TabIndex = 173
        Me.Label86.Text = "न-९ वर १०-११ नावे"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint9AllParolaWithSafaiBigSpacePG2
        '
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2.Image = CType(resources.GetObject("btnPrint9AllParolaWithSafaiBigSpacePG2.Image"), System.Drawing.Image)
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2.Location = New System.Drawing.Point(292, 73)
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2.Name = "btnPrint9AllParolaWithSafaiBigSpacePG2"
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2.TabIndex = 172
        Me.btnPrint9AllParolaWithSafaiBigSpacePG2.TabStop = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel22.Location = New System.Drawing.Point(100, -4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1, 113)
        Me.Panel22.TabIndex = 153
        '
        'btnPrint9AllParolaWithSafaiBigSpace
        '
        Me.btnPrint9AllParolaWithSafaiBigSpace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9AllParolaWithSafaiBigSpace.Image = CType(resources.GetObject("btnPrint9AllParolaWithSafaiBigSpace.Image"), System.Drawing.Image)
        Me.btnPrint9AllParolaWithSafaiBigSpace.Location = New System.Drawing.Point(292, 40)
        Me.btnPrint9AllParolaWithSafaiBigSpace.Name = "btnPrint9AllParolaWithSafaiBigSpace"
        Me.btnPrint9AllParolaWithSafaiBigSpace.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9AllParolaWithSafaiBigSpace.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9AllParolaWithSafaiBigSpace.TabIndex = 171
        Me.btnPrint9AllParolaWithSafaiBigSpace.TabStop = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel26.Location = New System.Drawing.Point(195, -4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(1, 113)
        Me.Panel26.TabIndex = 152
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel30.Location = New System.Drawing.Point(289, -4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(1, 113)
        Me.Panel30.TabIndex = 151
        '
        'PictureBox14
        '
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Image = My.Resources.Resources.btnVasuli
        Me.PictureBox14.Location = New System.Drawing.Point(104, 72)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 148
        Me.PictureBox14.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Image = My.Resources.Resources.btnVasuli
        Me.PictureBox16.Location = New System.Drawing.Point(10, 72)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 147
        Me.PictureBox16.TabStop = False
        '
        'imgPrint9KVishehPaniWithSafai
        '
        Me.imgPrint9KVishehPaniWithSafai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgPrint9KVishehPaniWithSafai.Image = CType(resources.GetObject("imgPrint9KVishehPaniWithSafai.Image"), System.Drawing.Image)
        Me.imgPrint9KVishehPaniWithSafai.Location = New System.Drawing.Point(199, 38)
        Me.imgPrint9KVishehPaniWithSafai.Name = "imgPrint9KVishehPaniWithSafai"
        Me.imgPrint9KVishehPaniWithSafai.Size = New System.Drawing.Size(88, 31)
        Me.imgPrint9KVishehPaniWithSafai.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgPrint9KVishehPaniWithSafai.TabIndex = 127
        Me.imgPrint9KVishehPaniWithSafai.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(199, 3)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 126
        Me.PictureBox22.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(104, 38)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 123
        Me.PictureBox25.TabStop = False
        '
        'btnPrint9GenVisheshPani
        '
        Me.btnPrint9GenVisheshPani.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9GenVisheshPani.Image = CType(resources.GetObject("btnPrint9GenVisheshPani.Image"), System.Drawing.Image)
        Me.btnPrint9GenVisheshPani.Location = New System.Drawing.Point(104, 3)
        Me.btnPrint9GenVisheshPani.Name = "btnPrint9GenVisheshPani"
        Me.btnPrint9GenVisheshPani.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9GenVisheshPani.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9GenVisheshPani.TabIndex = 122
        Me.btnPrint9GenVisheshPani.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(10, 38)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 121
        Me.PictureBox27.TabStop = False
        '
        'btnPrint9AllParolaWithSafai
        '
        Me.btnPrint9AllParolaWithSafai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9AllParolaWithSafai.Image = CType(resources.GetObject("btnPrint9AllParolaWithSafai.Image"), System.Drawing.Image)
        Me.btnPrint9AllParolaWithSafai.Location = New System.Drawing.Point(10, 3)
        Me.btnPrint9AllParolaWithSafai.Name = "btnPrint9AllParolaWithSafai"
        Me.btnPrint9AllParolaWithSafai.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9AllParolaWithSafai.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9AllParolaWithSafai.TabIndex = 120
        Me.btnPrint9AllParolaWithSafai.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.PictureBox11)
        Me.Panel1.Controls.Add(Me.PictureBox12)
        Me.Panel1.Controls.Add(Me.imgPrint9k2VisheshPaniwoSafai)
        Me.Panel1.Controls.Add(Me.btnPrint9kParola)
        Me.Panel1.Controls.Add(Me.btnPrint9PaniVisheshPG2)
        Me.Panel1.Controls.Add(Me.btnPrintPaniNew)
        Me.Panel1.Controls.Add(Me.PictureBox19)
        Me.Panel1.Controls.Add(Me.PictureBox20)
        Me.Panel1.Controls.Add(Me.PictureBox21)
        Me.Panel1.Controls.Add(Me.btnPrint9AllParola)
        Me.Panel1.Location = New System.Drawing.Point(90, 324)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(385, 107)
        Me.Panel1.TabIndex = 151
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(100, -4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 113)
        Me.Panel3.TabIndex = 153
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(195, -4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 113)
        Me.Panel5.TabIndex = 152
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel13.Location = New System.Drawing.Point(289, -4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1, 113)
        Me.Panel13.TabIndex = 151
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = My.Resources.Resources.btnVasuli
        Me.PictureBox10.Location = New System.Drawing.Point(198, 72)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 149
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = My.Resources.Resources.btnVasuli
        Me.PictureBox11.Location = New System.Drawing.Point(104, 72)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 148
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Image = My.Resources.Resources.btnVasuli
        Me.PictureBox12.Location = New System.Drawing.Point(10, 72)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 147
        Me.PictureBox12.TabStop = False
        '
        'imgPrint9k2VisheshPaniwoSafai
        '
        Me.imgPrint9k2VisheshPaniwoSafai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgPrint9k2VisheshPaniwoSafai.Image = CType(resources.GetObject("imgPrint9k2VisheshPaniwoSafai.Image"), System.Drawing.Image)
        Me.imgPrint9k2VisheshPaniwoSafai.Location = New System.Drawing.Point(292, 38)
        Me.imgPrint9k2VisheshPaniwoSafai.Name = "imgPrint9k2VisheshPaniwoSafai"
        Me.imgPrint9k2VisheshPaniwoSafai.Size = New System.Drawing.Size(88, 31)
        Me.imgPrint9k2VisheshPaniwoSafai.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgPrint9k2VisheshPaniwoSafai.TabIndex = 127
        Me.imgPrint9k2VisheshPaniwoSafai.TabStop = False
        '
        'btnPrint9kParola
        '
        Me.btnPrint9kParola.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9kParola.Image = CType(resources.GetObject("btnPrint9kParola.Image"), System.Drawing.Image)
        Me.btnPrint9kParola.Location = New System.Drawing.Point(292, 3)
        Me.btnPrint9kParola.Name = "btnPrint9kParola"
        Me.btnPrint9kParola.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9kParola.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9kParola.TabIndex = 126
        Me.btnPrint9kParola.TabStop = False
        '
        'btnPrint9PaniVisheshPG2
        '
        Me.btnPrint9PaniVisheshPG2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9PaniVisheshPG2.Image = CType(resources.GetObject("btnPrint9PaniVisheshPG2.Image"), System.Drawing.Image)
        Me.btnPrint9PaniVisheshPG2.Location = New System.Drawing.Point(198, 38)
        Me.btnPrint9PaniVisheshPG2.Name = "btnPrint9PaniVisheshPG2"
        Me.btnPrint9PaniVisheshPG2.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9PaniVisheshPG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9PaniVisheshPG2.TabIndex = 125
        Me.btnPrint9PaniVisheshPG2.TabStop = False
        '
        'btnPrintPaniNew
        '
        Me.btnPrintPaniNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintPaniNew.Image = CType(resources.GetObject("btnPrintPaniNew.Image"), System.Drawing.Image)
        Me.btnPrintPaniNew.Location = New System.Drawing.Point(198, 3)
        Me.btnPrintPaniNew.Name = "btnPrintPaniNew"
        Me.btnPrintPaniNew.Size = New System.Drawing.Size(88, 31)
        Me.btnPrintPaniNew.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintPaniNew.TabIndex = 124
        Me.btnPrintPaniNew.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(104, 38)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 123
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(104, 3)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 122
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(10, 38)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 121
        Me.PictureBox21.TabStop = False
        '
        'btnPrint9AllParola
        '
        Me.btnPrint9AllParola.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9AllParola.Image = CType(resources.GetObject("btnPrint9AllParola.Image"), System.Drawing.Image)
        Me.btnPrint9AllParola.Location = New System.Drawing.Point(10, 3)
        Me.btnPrint9AllParola.Name = "btnPrint9AllParola"
        Me.btnPrint9AllParola.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9AllParola.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9AllParola.TabIndex = 120
        Me.btnPrint9AllParola.TabStop = False
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Panel80)
        Me.Panel35.Controls.Add(Me.btnPrintAllPG2Big)
        Me.Panel35.Controls.Add(Me.btnPrint9AllBigSpace)
        Me.Panel35.Controls.Add(Me.Label82)
        Me.Panel35.Controls.Add(Me.Panel39)
        Me.Panel35.Controls.Add(Me.Panel38)
        Me.Panel35.Controls.Add(Me.Panel37)
        Me.Panel35.Controls.Add(Me.Panel36)
        Me.Panel35.Controls.Add(Me.btnPrint9PaniPG2Vasuli)
        Me.Panel35.Controls.Add(Me.btnPrint9GenPG2Vasuli)
        Me.Panel35.Controls.Add(Me.btnPrint9AllVasuli)
        Me.Panel35.Controls.Add(Me.btnLekh2Img)
        Me.Panel35.Controls.Add(Me.PictureBox9)
        Me.Panel35.Controls.Add(Me.btn9K2Img)
        Me.Panel35.Controls.Add(Me.btnPrint9KImg)
        Me.Panel35.Controls.Add(Me.PictureBox6)
        Me.Panel35.Controls.Add(Me.btnPrint9Pani)
        Me.Panel35.Controls.Add(Me.PictureBox4)
        Me.Panel35.Controls.Add(Me.btnPrint9Gen)
        Me.Panel35.Controls.Add(Me.btn9AllPG)
        Me.Panel35.Controls.Add(Me.PictureBox1)
        Me.Panel35.Location = New System.Drawing.Point(90, 168)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(623, 107)
        Me.Panel35.TabIndex = 150
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel80.Location = New System.Drawing.Point(479, -4)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(1, 113)
        Me.Panel80.TabIndex = 156
        '
        'btnPrintAllPG2Big
        '
        Me.btnPrintAllPG2Big.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintAllPG2Big.Image = CType(resources.GetObject("btnPrintAllPG2Big.Image"), System.Drawing.Image)
        Me.btnPrintAllPG2Big.Location = New System.Drawing.Point(502, 72)
        Me.btnPrintAllPG2Big.Name = "btnPrintAllPG2Big"
        Me.btnPrintAllPG2Big.Size = New System.Drawing.Size(88, 31)
        Me.btnPrintAllPG2Big.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrintAllPG2Big.TabIndex = 155
        Me.btnPrintAllPG2Big.TabStop = False
        '
        'btnPrint9AllBigSpace
        '
        Me.btnPrint9AllBigSpace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9AllBigSpace.Image = CType(resources.GetObject("btnPrint9AllBigSpace.Image"), System.Drawing.Image)
        Me.btnPrint9AllBigSpace.Location = New System.Drawing.Point(502, 38)
        Me.btnPrint9AllBigSpace.Name = "btnPrint9AllBigSpace"
        Me.btnPrint9AllBigSpace.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9AllBigSpace.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9AllBigSpace.TabIndex = 154
        Me.btnPrint9AllBigSpace.TabStop = False
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(479, 2)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(139, 24)
        Me.Label82.TabIndex = 167
        Me.Label82.Text = "न-९ वर १०-११ नावे"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel39.Location = New System.Drawing.Point(100, -4)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(1, 113)
        Me.Panel39.TabIndex = 153
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel38.Location = New System.Drawing.Point(195, -4)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(1, 113)
        Me.Panel38.TabIndex = 152
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel37.Location = New System.Drawing.Point(289, -4)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(1, 113)
        Me.Panel37.TabIndex = 151
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel36.Location = New System.Drawing.Point(383, -8)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(1, 113)
        Me.Panel36.TabIndex = 150
        '
        'btnPrint9PaniPG2Vasuli
        '
        Me.btnPrint9PaniPG2Vasuli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9PaniPG2Vasuli.Image = My.Resources.Resources.btnVasuli
        Me.btnPrint9PaniPG2Vasuli.Location = New System.Drawing.Point(198, 72)
        Me.btnPrint9PaniPG2Vasuli.Name = "btnPrint9PaniPG2Vasuli"
        Me.btnPrint9PaniPG2Vasuli.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9PaniPG2Vasuli.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9PaniPG2Vasuli.TabIndex = 149
        Me.btnPrint9PaniPG2Vasuli.TabStop = False
        '
        'btnPrint9GenPG2Vasuli
        '
        Me.btnPrint9GenPG2Vasuli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9GenPG2Vasuli.Image = My.Resources.Resources.btnVasuli
        Me.btnPrint9GenPG2Vasuli.Location = New System.Drawing.Point(104, 72)
        Me.btnPrint9GenPG2Vasuli.Name = "btnPrint9GenPG2Vasuli"
        Me.btnPrint9GenPG2Vasuli.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9GenPG2Vasuli.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9GenPG2Vasuli.TabIndex = 148
        Me.btnPrint9GenPG2Vasuli.TabStop = False
        '
        'btnPrint9AllVasuli
        '
        Me.btnPrint9AllVasuli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9AllVasuli.Image = My.Resources.Resources.btnVasuli
        Me.btnPrint9AllVasuli.Location = New System.Drawing.Point(10, 72)
        Me.btnPrint9AllVasuli.Name = "btnPrint9AllVasuli"
        Me.btnPrint9AllVasuli.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9AllVasuli.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9AllVasuli.TabIndex = 147
        Me.btnPrint9AllVasuli.TabStop = False
        '
        'btnLekh2Img
        '
        Me.btnLekh2Img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLekh2Img.Image = CType(resources.GetObject("btnLekh2Img.Image"), System.Drawing.Image)
        Me.btnLekh2Img.Location = New System.Drawing.Point(386, 38)
        Me.btnLekh2Img.Name = "btnLekh2Img"
        Me.btnLekh2Img.Size = New System.Drawing.Size(88, 31)
        Me.btnLekh2Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnLekh2Img.TabIndex = 129
        Me.btnLekh2Img.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(386, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 128
        Me.PictureBox9.TabStop = False
        '
        'btn9K2Img
        '
        Me.btn9K2Img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn9K2Img.Image = CType(resources.GetObject("btn9K2Img.Image"), System.Drawing.Image)
        Me.btn9K2Img.Location = New System.Drawing.Point(292, 38)
        Me.btn9K2Img.Name = "btn9K2Img"
        Me.btn9K2Img.Size = New System.Drawing.Size(88, 31)
        Me.btn9K2Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn9K2Img.TabIndex = 127
        Me.btn9K2Img.TabStop = False
        '
        'btnPrint9KImg
        '
        Me.btnPrint9KImg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9KImg.Image = CType(resources.GetObject("btnPrint9KImg.Image"), System.Drawing.Image)
        Me.btnPrint9KImg.Location = New System.Drawing.Point(292, 3)
        Me.btnPrint9KImg.Name = "btnPrint9KImg"
        Me.btnPrint9KImg.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9KImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9KImg.TabIndex = 126
        Me.btnPrint9KImg.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(198, 38)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 125
        Me.PictureBox6.TabStop = False
        '
        'btnPrint9Pani
        '
        Me.btnPrint9Pani.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9Pani.Image = CType(resources.GetObject("btnPrint9Pani.Image"), System.Drawing.Image)
        Me.btnPrint9Pani.Location = New System.Drawing.Point(198, 3)
        Me.btnPrint9Pani.Name = "btnPrint9Pani"
        Me.btnPrint9Pani.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9Pani.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9Pani.TabIndex = 124
        Me.btnPrint9Pani.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(104, 38)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 123
        Me.PictureBox4.TabStop = False
        '
        'btnPrint9Gen
        '
        Me.btnPrint9Gen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint9Gen.Image = CType(resources.GetObject("btnPrint9Gen.Image"), System.Drawing.Image)
        Me.btnPrint9Gen.Location = New System.Drawing.Point(104, 3)
        Me.btnPrint9Gen.Name = "btnPrint9Gen"
        Me.btnPrint9Gen.Size = New System.Drawing.Size(88, 31)
        Me.btnPrint9Gen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPrint9Gen.TabIndex = 122
        Me.btnPrint9Gen.TabStop = False
        '
        'btn9AllPG
        '
        Me.btn9AllPG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn9AllPG.Image = CType(resources.GetObject("btn9AllPG.Image"), System.Drawing.Image)
        Me.btn9AllPG.Location = New System.Drawing.Point(10, 38)
        Me.btn9AllPG.Name = "btn9AllPG"
        Me.btn9AllPG.Size = New System.Drawing.Size(88, 31)
        Me.btn9AllPG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn9AllPG.TabIndex = 121
        Me.btn9AllPG.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 120
        Me.PictureBox1.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(1, 39)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(763, 1)
        Me.Panel7.TabIndex = 146
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.btnPnlPrintHide)
        Me.Panel17.Controls.Add(Me.PictureBox3)
        Me.Panel17.Controls.Add(Me.Label11)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(1, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(763, 38)
        Me.Panel17.TabIndex = 145
        '
        'btnPnlPrintHide
        '
        Me.btnPnlPrintHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPnlPrintHide.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPnlPrintHide.Image = My.Resources.Resources.Close_Box_Red
        Me.btnPnlPrintHide.Location = New System.Drawing.Point(720, 0)
        Me.btnPnlPrintHide.Name = "btnPnlPrintHide"
        Me.btnPnlPrintHide.Size = New System.Drawing.Size(43, 38)
        Me.btnPnlPrintHide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnPnlPrintHide.TabIndex = 157
        Me.btnPnlPrintHide.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Printer_Settings_512
        Me.PictureBox3.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(60, 37)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(64, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 33)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "प्रिंट सेटिंग्ज"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(1, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(763, 1)
        Me.Panel6.TabIndex = 144
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Gray
        Me.Panel19.Location = New System.Drawing.Point(0, 164)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(734, 1)
        Me.Panel19.TabIndex = 142
        '
        'btnNamuna10Img
        '
        Me.btnNamuna10Img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNamuna10Img.Image = CType(resources.GetObject("btnNamuna10Img.Image"), System.Drawing.Image)
        Me.btnNamuna10Img.Location = New System.Drawing.Point(676, 513)
        Me.btnNamuna10Img.Name = "btnNamuna10Img"
        Me.btnNamuna10Img.Size = New System.Drawing.Size(88, 31)
        Me.btnNamuna10Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnNamuna10Img.TabIndex = 130
        Me.btnNamuna10Img.TabStop = False
        Me.btnNamuna10Img.Visible = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel18.Location = New System.Drawing.Point(1, 600)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(763, 1)
        Me.Panel18.TabIndex = 141
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel16.Location = New System.Drawing.Point(764, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 601)
        Me.Panel16.TabIndex = 140
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1, 601)
        Me.Panel15.TabIndex = 139
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Gray
        Me.Panel14.Location = New System.Drawing.Point(0, 130)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(734, 1)
        Me.Panel14.TabIndex = 138
        '
        'cbWaterConnection
        '
        Me.cbWaterConnection.BackColor = System.Drawing.Color.Transparent
        Me.cbWaterConnection.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.cbWaterConnection.ForeColor = System.Drawing.Color.Black
        Me.cbWaterConnection.Location = New System.Drawing.Point(4, 163)
        Me.cbWaterConnection.Name = "cbWaterConnection"
        Me.cbWaterConnection.Size = New System.Drawing.Size(16, 27)
        Me.cbWaterConnection.TabIndex = 134
        Me.cbWaterConnection.Text = "फक्त खालील पाणीकराच्या नोंदी दाखवा (नमुना ९ पाणी साठी)"
        Me.cbWaterConnection.UseVisualStyleBackColor = False
        Me.cbWaterConnection.Visible = False
        '
        'cmbWaterConnection
        '
        Me.cmbWaterConnection.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWaterConnection.FormattingEnabled = True
        Me.cmbWaterConnection.Items.AddRange(New Object() {"सामान्य पणीकर", "घरघुती नळ", "व्यावसायिक नळ", "कारस पात्र नसलेली इमारत"})
        Me.cmbWaterConnection.Location = New System.Drawing.Point(22, 193)
        Me.cmbWaterConnection.Name = "cmbWaterConnection"
        Me.cmbWaterConnection.Size = New System.Drawing.Size(10, 24)
        Me.cmbWaterConnection.TabIndex = 133
        Me.cmbWaterConnection.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.Location = New System.Drawing.Point(0, 97)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(734, 1)
        Me.Panel11.TabIndex = 136
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel10.Location = New System.Drawing.Point(0, 65)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(734, 1)
        Me.Panel10.TabIndex = 134
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightGray
        Me.Label12.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(734, 26)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "माहिती प्रिंट करण्यासाठी खाली असणारी आवश्यक ती सेटिंग करा"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbNotaxHide
        '
        Me.cbNotaxHide.BackColor = System.Drawing.Color.Transparent
        Me.cbNotaxHide.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.cbNotaxHide.ForeColor = System.Drawing.Color.Black
        Me.cbNotaxHide.Location = New System.Drawing.Point(314, 134)
        Me.cbNotaxHide.Name = "cbNotaxHide"
        Me.cbNotaxHide.Size = New System.Drawing.Size(349, 24)
        Me.cbNotaxHide.TabIndex = 98
        Me.cbNotaxHide.Text = "0 कर असणारे काढा (नमुना ९, मागणी बिल, लेख साठी)"
        Me.cbNotaxHide.UseVisualStyleBackColor = False
        '
        'cbSelAll
        '
        Me.cbSelAll.AutoSize = True
        Me.cbSelAll.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSelAll.Location = New System.Drawing.Point(314, 68)
        Me.cbSelAll.Name = "cbSelAll"
        Me.cbSelAll.Size = New System.Drawing.Size(263, 25)
        Me.cbSelAll.TabIndex = 27
        Me.cbSelAll.Text = "पूर्ण प्रिंट करा (मागणी लेख व बिल साठी )"
        Me.cbSelAll.UseVisualStyleBackColor = True
        '
        'cbRemoveNilPani
        '
        Me.cbRemoveNilPani.BackColor = System.Drawing.Color.Transparent
        Me.cbRemoveNilPani.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.cbRemoveNilPani.ForeColor = System.Drawing.Color.Black
        Me.cbRemoveNilPani.Location = New System.Drawing.Point(4, 134)
        Me.cbRemoveNilPani.Name = "cbRemoveNilPani"
        Me.cbRemoveNilPani.Size = New System.Drawing.Size(310, 24)
        Me.cbRemoveNilPani.TabIndex = 89
        Me.cbRemoveNilPani.Text = "पाणी 0 असणारे काढा (नमुना ९ पाणी साठी)"
        Me.cbRemoveNilPani.UseVisualStyleBackColor = False
        '
        'cbSortByName
        '
        Me.cbSortByName.AutoSize = True
        Me.cbSortByName.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSortByName.Location = New System.Drawing.Point(4, 68)
        Me.cbSortByName.Name = "cbSortByName"
        Me.cbSortByName.Size = New System.Drawing.Size(316, 25)
        Me.cbSortByName.TabIndex = 28
        Me.cbSortByName.Text = "नमुना ९ मालमत्ता धारकांच्या नावानुसार प्रिंट करा"
        Me.cbSortByName.UseVisualStyleBackColor = True
        '
        'CBGross
        '
        Me.CBGross.AutoSize = True
        Me.CBGross.BackColor = System.Drawing.Color.Transparent
        Me.CBGross.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.CBGross.ForeColor = System.Drawing.Color.Black
        Me.CBGross.Location = New System.Drawing.Point(460, 102)
        Me.CBGross.Name = "CBGross"
        Me.CBGross.Size = New System.Drawing.Size(179, 25)
        Me.CBGross.TabIndex = 87
        Me.CBGross.Text = "पूर्ण एकूण चा कॉलम काढा"
        Me.CBGross.UseVisualStyleBackColor = False
        '
        'cbThakit
        '
        Me.cbThakit.AutoSize = True
        Me.cbThakit.BackColor = System.Drawing.Color.Transparent
        Me.cbThakit.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.cbThakit.ForeColor = System.Drawing.Color.Black
        Me.cbThakit.Location = New System.Drawing.Point(4, 102)
        Me.cbThakit.Name = "cbThakit"
        Me.cbThakit.Size = New System.Drawing.Size(142, 25)
        Me.cbThakit.TabIndex = 84
        Me.cbThakit.Text = "थकीत कॉलम  काढा"
        Me.cbThakit.UseVisualStyleBackColor = False
        '
        'cbEkun
        '
        Me.cbEkun.AutoSize = True
        Me.cbEkun.BackColor = System.Drawing.Color.Transparent
        Me.cbEkun.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.cbEkun.ForeColor = System.Drawing.Color.Black
        Me.cbEkun.Location = New System.Drawing.Point(314, 102)
        Me.cbEkun.Name = "cbEkun"
        Me.cbEkun.Size = New System.Drawing.Size(135, 25)
        Me.cbEkun.TabIndex = 86
        Me.cbEkun.Text = "एकूण कॉलम काढा"
        Me.cbEkun.UseVisualStyleBackColor = False
        '
        'cbChalu
        '
        Me.cbChalu.AutoSize = True
        Me.cbChalu.BackColor = System.Drawing.Color.Transparent
        Me.cbChalu.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Me.cbChalu.ForeColor = System.Drawing.Color.Black
        Me.cbChalu.Location = New System.Drawing.Point(163, 102)
        Me.cbChalu.Name = "cbChalu"
        Me.cbChalu.Size = New System.Drawing.Size(130, 25)
        Me.cbChalu.TabIndex = 85
        Me.cbChalu.Text = "चालू कॉलम काढा"
        Me.cbChalu.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(-1, 434)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(95, 54)
        Me.Label31.TabIndex = 160
        Me.Label31.Text = "विशेष पाणी : (सफाई कर सह)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Arial Unicode MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Navy
        Me.Label161.Location = New System.Drawing.Point(6, 327)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(82, 20)
        Me.Label161.TabIndex = 156
        Me.Label161.Text = "विशेष पाणी :"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel81
        '
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Controls.Add(Me.Label83)
        Me.Panel81.Controls.Add(Me.cmbWC)
        Me.Panel81.Controls.Add(Me.Label30)
        Me.Panel81.Location = New System.Drawing.Point(513, 431)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(200, 112)
        Me.Panel81.TabIndex = 164
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(198, 37)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "पाणी सुविधे नुसार प्रिंट काढण्यासाठी येथे पाणी सुविधा निवडा"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbWC
        '
        Me.cmbWC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWC.Font = New System.Drawing.Font("Kruti Dev 016", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWC.FormattingEnabled = True
        Me.cmbWC.ItemHeight = 16
        Me.cmbWC.Items.AddRange(New Object() {"सामान्य पाणीकर", "घरघुती नळ", "व्यावसायिक नळ", "करास पात्र नसलेली इमारत", "सर्व प्रकार घ्या"})
        Me.cmbWC.Location = New System.Drawing.Point(26, 71)
        Me.cmbWC.Name = "cmbWC"
        Me.cmbWC.Size = New System.Drawing.Size(146, 24)
        Me.cmbWC.TabIndex = 157
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(25, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(102, 18)
        Me.Label30.TabIndex = 158
        Me.Label30.Text = "पाणी सुविधा १ :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlMainData
        '
        Me.pnlMainData.BackColor = System.Drawing.Color.Transparent
        Me.pnlMainData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMainData.Controls.Add(Me.pnlNamuna9ColumnSetting)
        Me.pnlMainData.Controls.Add(Me.cbCheckAllRows)
        Me.pnlMainData.Controls.Add(Me.pnlPavti)
        Me.pnlMainData.Controls.Add(Me.Panel41)
        Me.pnlMainData.Controls.Add(Me.pnlNamuna9)
        Me.pnlMainData.Controls.Add(Me.pnlPrintSetting)
        Me.pnlMainData.Controls.Add(Me.pnlSearch)
        Me.pnlMainData.Controls.Add(Me.dg1)
        Me.pnlMainData.Controls.Add(Me.dgNamuna9Total)
        Me.pnlMainData.Controls.Add(Me.pnlVasuli)
        Me.pnlMainData.Controls.Add(Me.btnShowFind)
        Me.pnlMainData.Controls.Add(Me.btnShow)
        Me.pnlMainData.Controls.Add(Me.btnShowGroup)
        Me.pnlMainData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMainData.Location = New System.Drawing.Point(0, 75)
        Me.pnlMainData.Name = "pnlMainData"
        Me.pnlMainData.Size = New System.Drawing.Size(1629, 867)
        Me.pnlMainData.TabIndex = 3
        '
        'pnlNamuna9ColumnSetting
        '
        Me.pnlNamuna9ColumnSetting.BackColor = System.Drawing.Color.Silver
        Me.pnlNamuna9ColumnSetting.BackgroundImage = CType(resources.GetObject("pnlNamuna9ColumnSetting.BackgroundImage"), System.Drawing.Image)
        Me.pnlNamuna9ColumnSetting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlNamuna9ColumnSetting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNamuna9ColumnSetting.Controls.Add(Me.btnCloseColumnSetting)
        Me.pnlNamuna9ColumnSetting.Controls.Add(Me.btnSaveColumnSetting)
        Me.pnlNamuna9ColumnSetting.Controls.Add(Me.dgColumnSetting)
        Me.pnlNamuna9ColumnSetting.Controls.Add(Me.Panel86)
        Me.pnlNamuna9ColumnSetting.Location = New System.Drawing.Point(29, 193)
        Me.pnlNamuna9ColumnSetting.Name = "pnlNamuna9ColumnSetting"
        Me.pnlNamuna9ColumnSetting.Size = New System.Drawing.Size(81, 47)
        Me.pnlNamuna9ColumnSetting.TabIndex = 177
        Me.pnlNamuna9ColumnSetting.Visible = False
        '
        'btnCloseColumnSetting
        '
        Me.btnCloseColumnSetting.BackColor = System.Drawing.Color.Transparent
        Me.btnCloseColumnSetting.BackgroundImage = My.Resources.Resources.bg6
        Me.btnCloseColumnSetting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCloseColumnSetting.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseColumnSetting.ForeColor = System.Drawing.Color.Red
        Me.btnCloseColumnSetting.Location = New System.Drawing.Point(442, 113)
        Me.btnCloseColumnSetting.Name = "btnCloseColumnSetting"
        Me.btnCloseColumnSetting.Size = New System.Drawing.Size(125, 53)
        Me.btnCloseColumnSetting.TabIndex = 149
        Me.btnCloseColumnSetting.Text = "Close"
        Me.btnCloseColumnSetting.UseVisualStyleBackColor = False
        '
        'btnSaveColumnSetting
        '
        Me.btnSaveColumnSetting.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveColumnSetting.BackgroundImage = My.Resources.Resources.bg6
        Me.btnSaveColumnSetting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveColumnSetting.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveColumnSetting.ForeColor = System.Drawing.Color.Navy
        Me.btnSaveColumnSetting.Location = New System.Drawing.Point(442, 51)
        Me.btnSaveColumnSetting.Name = "btnSaveColumnSetting"
        Me.btnSaveColumnSetting.Size = New System.Drawing.Size(125, 53)
        Me.btnSaveColumnSetting.TabIndex = 148
        Me.btnSaveColumnSetting.Text = "Save Setting"
        Me.btnSaveColumnSetting.UseVisualStyleBackColor = False
        '
        'dgColumnSetting
        '
        Me.dgColumnSetting.AllowUserToAddRows = False
        Me.dgColumnSetting.AllowUserToDeleteRows = False
        Me.dgColumnSetting.AllowUserToResizeRows = False
        Me.dgColumnSetting.BackgroundColor = System.Drawing.Color.White
        Me.dgColumnSetting.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgColumnSetting.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgColumnSetting.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgColumnSetting.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgColumnSetting.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgColumnSetting.Location = New System.Drawing.Point(6, 51)
        Me.dgColumnSetting.MultiSelect = False
        Me.dgColumnSetting.Name = "dgColumnSetting"
        Me.dgColumnSetting.RowHeadersVisible = False
        Me.dgColumnSetting.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgColumnSetting.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgColumnSetting.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgColumnSetting.Size = New System.Drawing.Size(430, 332)
        Me.dgColumnSetting.TabIndex = 147
        '
        'Panel86
        '
        Me.Panel86.BackgroundImage = My.Resources.Resources.mdi_bg
        Me.Panel86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel86.Controls.Add(Me.PictureBox17)
        Me.Panel86.Controls.Add(Me.Label85)
        Me.Panel86.Controls.Add(Me.PictureBox26)
        Me.Panel86.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel86.Location = New System.Drawing.Point(0, 0)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(79, 38)
        Me.Panel86.TabIndex = 146
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.ReceiptImage1
        Me.PictureBox17.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(43, 37)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 2
        Me.PictureBox17.TabStop = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label85.Location = New System.Drawing.Point(49, 3)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(387, 33)
        Me.Label85.TabIndex = 1
        Me.Label85.Text = "नमुना ९ कॉलम Hide / Unhide सेटिंग"
        '
        'PictureBox26
        '
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox26.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox26.Image = My.Resources.Resources.Close_Box_Red
        Me.PictureBox26.Location = New System.Drawing.Point(36, 0)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(43, 38)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 156
        Me.PictureBox26.TabStop = False
        '
        'cbCheckAllRows
        '
        Me.cbCheckAllRows.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cbCheckAllRows.AutoSize = True
        Me.cbCheckAllRows.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCheckAllRows.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.cbCheckAllRows.FlatAppearance.BorderSize = 5
        Me.cbCheckAllRows.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCheckAllRows.Location = New System.Drawing.Point(1657, 32)
        Me.cbCheckAllRows.Name = "cbCheckAllRows"
        Me.cbCheckAllRows.Size = New System.Drawing.Size(15, 14)
        Me.cbCheckAllRows.TabIndex = 176
        Me.cbCheckAllRows.UseVisualStyleBackColor = True
        '
        'pnlPavti
        '
        Me.pnlPavti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPavti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPavti.Controls.Add(Me.Label39)
        Me.pnlPavti.Controls.Add(Me.Panel60)
        Me.pnlPavti.Controls.Add(Me.dgPavti)
        Me.pnlPavti.Controls.Add(Me.lblTotalPavtiAmount)
        Me.pnlPavti.Controls.Add(Me.Label57)
        Me.pnlPavti.Controls.Add(Me.pnlBalanceAmt)
        Me.pnlPavti.Controls.Add(Me.Panel46)
        Me.pnlPavti.Controls.Add(Me.Panel50)
        Me.pnlPavti.Controls.Add(Me.Panel42)
        Me.pnlPavti.Controls.Add(Me.Label35)
        Me.pnlPavti.Controls.Add(Me.Panel43)
        Me.pnlPavti.Controls.Add(Me.Panel44)
        Me.pnlPavti.Controls.Add(Me.Panel45)
        Me.pnlPavti.Controls.Add(Me.Panel47)
        Me.pnlPavti.Controls.Add(Me.Panel48)
        Me.pnlPavti.Controls.Add(Me.Panel49)
        Me.pnlPavti.Location = New System.Drawing.Point(200, 6)
        Me.pnlPavti.Name = "pnlPavti"
        Me.pnlPavti.Size = New System.Drawing.Size(337, 176)
        Me.pnlPavti.TabIndex = 175
        Me.pnlPavti.Visible = False
        '
        'Label39
        '
        Me.Label39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(2, 40)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(331, 21)
        Me.Label39.TabIndex = 147
        Me.Label39.Text = "मागील भरलेले पेमेंट पाहण्यासाठी"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.btnPavtiAll)
        Me.Panel60.Controls.Add(Me.btnPavtiShodha)
        Me.Panel60.Controls.Add(Me.txtSearchPavti)
        Me.Panel60.Controls.Add(Me.Label59)
        Me.Panel60.Controls.Add(Me.dtEndDate)
        Me.Panel60.Controls.Add(Me.Label58)
        Me.Panel60.Controls.Add(Me.dtStartDate)
        Me.Panel60.Location = New System.Drawing.Point(1, 89)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(449, 84)
        Me.Panel60.TabIndex = 224
        '
        'btnPavtiAll
        '
        Me.btnPavtiAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPavtiAll.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavtiAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPavtiAll.Location = New System.Drawing.Point(377, 8)
        Me.btnPavtiAll.Name = "btnPavtiAll"
        Me.btnPavtiAll.Size = New System.Drawing.Size(68, 71)
    End Sub

End Class
