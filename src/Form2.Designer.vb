<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Button135 = New System.Windows.Forms.Button()
        Me.Button136 = New System.Windows.Forms.Button()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Button138 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.Button141 = New System.Windows.Forms.Button()
        Me.Button142 = New System.Windows.Forms.Button()
        Me.Button143 = New System.Windows.Forms.Button()
        Me.Button144 = New System.Windows.Forms.Button()
        Me.Button145 = New System.Windows.Forms.Button()
        Me.Button146 = New System.Windows.Forms.Button()
        Me.Button147 = New System.Windows.Forms.Button()
        Me.Button148 = New System.Windows.Forms.Button()
        Me.Button149 = New System.Windows.Forms.Button()
        Me.Button150 = New System.Windows.Forms.Button()
        Me.Button151 = New System.Windows.Forms.Button()
        Me.Button152 = New System.Windows.Forms.Button()
        Me.Button153 = New System.Windows.Forms.Button()
        Me.Button154 = New System.Windows.Forms.Button()
        Me.Button155 = New System.Windows.Forms.Button()
        Me.Button156 = New System.Windows.Forms.Button()
        Me.Button157 = New System.Windows.Forms.Button()
        Me.Button158 = New System.Windows.Forms.Button()
        Me.Button159 = New System.Windows.Forms.Button()
        Me.Button160 = New System.Windows.Forms.Button()
        Me.Button161 = New System.Windows.Forms.Button()
        Me.Button162 = New System.Windows.Forms.Button()
        Me.Button163 = New System.Windows.Forms.Button()
        Me.Button164 = New System.Windows.Forms.Button()
        Me.Button165 = New System.Windows.Forms.Button()
        Me.Button166 = New System.Windows.Forms.Button()
        Me.Button167 = New System.Windows.Forms.Button()
        Me.Button168 = New System.Windows.Forms.Button()
        Me.Button169 = New System.Windows.Forms.Button()
        Me.Button170 = New System.Windows.Forms.Button()
        Me.Button171 = New System.Windows.Forms.Button()
        Me.Button172 = New System.Windows.Forms.Button()
        Me.Button173 = New System.Windows.Forms.Button()
        Me.Button174 = New System.Windows.Forms.Button()
        Me.Button175 = New System.Windows.Forms.Button()
        Me.Button176 = New System.Windows.Forms.Button()
        Me.Button177 = New System.Windows.Forms.Button()
        Me.Button178 = New System.Windows.Forms.Button()
        Me.Button179 = New System.Windows.Forms.Button()
        Me.Button180 = New System.Windows.Forms.Button()
        Me.Button181 = New System.Windows.Forms.Button()
        Me.Button182 = New System.Windows.Forms.Button()
        Me.Button183 = New System.Windows.Forms.Button()
        Me.Button184 = New System.Windows.Forms.Button()
        Me.Button185 = New System.Windows.Forms.Button()
        Me.Button186 = New System.Windows.Forms.Button()
        Me.Button187 = New System.Windows.Forms.Button()
        Me.Button188 = New System.Windows.Forms.Button()
        Me.Button189 = New System.Windows.Forms.Button()
        Me.Button190 = New System.Windows.Forms.Button()
        Me.Button191 = New System.Windows.Forms.Button()
        Me.Button192 = New System.Windows.Forms.Button()
        Me.Button193 = New System.Windows.Forms.Button()
        Me.Button194 = New System.Windows.Forms.Button()
        Me.Button195 = New System.Windows.Forms.Button()
        Me.Button196 = New System.Windows.Forms.Button()
        Me.Button197 = New System.Windows.Forms.Button()
        Me.Button198 = New System.Windows.Forms.Button()
        Me.Button199 = New System.Windows.Forms.Button()
        Me.Button200 = New System.Windows.Forms.Button()
        Me.Button201 = New System.Windows.Forms.Button()
        Me.Button202 = New System.Windows.Forms.Button()
        Me.Button203 = New System.Windows.Forms.Button()
        Me.Button204 = New System.Windows.Forms.Button()
        Me.Button205 = New System.Windows.Forms.Button()
        Me.Button206 = New System.Windows.Forms.Button()
        Me.Button207 = New System.Windows.Forms.Button()
        Me.Button208 = New System.Windows.Forms.Button()
        Me.Button209 = New System.Windows.Forms.Button()
        Me.Button210 = New System.Windows.Forms.Button()
        Me.Button211 = New System.Windows.Forms.Button()
        Me.Button212 = New System.Windows.Forms.Button()
        Me.Button213 = New System.Windows.Forms.Button()
        Me.Button214 = New System.Windows.Forms.Button()
        Me.Button215 = New System.Windows.Forms.Button()
        Me.Button216 = New System.Windows.Forms.Button()
        Me.Button217 = New System.Windows.Forms.Button()
        Me.Button218 = New System.Windows.Forms.Button()
        Me.Button219 = New System.Windows.Forms.Button()
        Me.Button220 = New System.Windows.Forms.Button()
        Me.Button221 = New System.Windows.Forms.Button()
        Me.Button222 = New System.Windows.Forms.Button()
        Me.Button223 = New System.Windows.Forms.Button()
        Me.Button224 = New System.Windows.Forms.Button()
        Me.Button225 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(11, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(53, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(305, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(241, 50)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(95, 55)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 40)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(137, 55)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 40)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(179, 55)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 40)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(221, 55)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 40)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(263, 55)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 40)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.Location = New System.Drawing.Point(305, 55)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 40)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(347, 55)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 40)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(389, 55)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 40)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(431, 55)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 40)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(473, 55)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 40)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(515, 55)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 40)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(557, 55)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 40)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(599, 55)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(40, 40)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(661, 59)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(203, 543)
        Me.TextBox1.TabIndex = 16
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.Location = New System.Drawing.Point(11, 97)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 40)
        Me.Button16.TabIndex = 17
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(53, 97)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(40, 40)
        Me.Button17.TabIndex = 18
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button18.Location = New System.Drawing.Point(95, 97)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 40)
        Me.Button18.TabIndex = 19
        Me.Button18.Text = "Button18"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.Location = New System.Drawing.Point(137, 97)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 40)
        Me.Button19.TabIndex = 20
        Me.Button19.Text = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button20.Location = New System.Drawing.Point(179, 97)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(40, 40)
        Me.Button20.TabIndex = 21
        Me.Button20.Text = "Button20"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button21.Location = New System.Drawing.Point(221, 97)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(40, 40)
        Me.Button21.TabIndex = 22
        Me.Button21.Text = "Button21"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button22.Location = New System.Drawing.Point(263, 97)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(40, 40)
        Me.Button22.TabIndex = 23
        Me.Button22.Text = "Button22"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button23.Location = New System.Drawing.Point(305, 97)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(40, 40)
        Me.Button23.TabIndex = 24
        Me.Button23.Text = "Button23"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button24.Location = New System.Drawing.Point(347, 97)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(40, 40)
        Me.Button24.TabIndex = 25
        Me.Button24.Text = "Button24"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button25.Location = New System.Drawing.Point(389, 97)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(40, 40)
        Me.Button25.TabIndex = 26
        Me.Button25.Text = "Button25"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button26.Location = New System.Drawing.Point(431, 97)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(40, 40)
        Me.Button26.TabIndex = 27
        Me.Button26.Text = "Button26"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button27.Location = New System.Drawing.Point(473, 97)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(40, 40)
        Me.Button27.TabIndex = 28
        Me.Button27.Text = "Button27"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button28.Location = New System.Drawing.Point(515, 97)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(40, 40)
        Me.Button28.TabIndex = 29
        Me.Button28.Text = "Button28"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button29.Location = New System.Drawing.Point(557, 97)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(40, 40)
        Me.Button29.TabIndex = 30
        Me.Button29.Text = "Button29"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button30.Location = New System.Drawing.Point(599, 97)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(40, 40)
        Me.Button30.TabIndex = 31
        Me.Button30.Text = "Button30"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button31.Location = New System.Drawing.Point(11, 139)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(40, 40)
        Me.Button31.TabIndex = 32
        Me.Button31.Text = "Button31"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button32.Location = New System.Drawing.Point(53, 139)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(40, 40)
        Me.Button32.TabIndex = 33
        Me.Button32.Text = "Button32"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button33.Location = New System.Drawing.Point(95, 139)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(40, 40)
        Me.Button33.TabIndex = 34
        Me.Button33.Text = "Button33"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button34.Location = New System.Drawing.Point(137, 139)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(40, 40)
        Me.Button34.TabIndex = 35
        Me.Button34.Text = "Button34"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button35.Location = New System.Drawing.Point(179, 139)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(40, 40)
        Me.Button35.TabIndex = 36
        Me.Button35.Text = "Button35"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button36.Location = New System.Drawing.Point(221, 139)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(40, 40)
        Me.Button36.TabIndex = 37
        Me.Button36.Text = "Button36"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button37.Location = New System.Drawing.Point(263, 139)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(40, 40)
        Me.Button37.TabIndex = 38
        Me.Button37.Text = "Button37"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button38.Location = New System.Drawing.Point(305, 139)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(40, 40)
        Me.Button38.TabIndex = 39
        Me.Button38.Text = "Button38"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button39.Location = New System.Drawing.Point(347, 139)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(40, 40)
        Me.Button39.TabIndex = 40
        Me.Button39.Text = "Button39"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button40.Location = New System.Drawing.Point(389, 139)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(40, 40)
        Me.Button40.TabIndex = 41
        Me.Button40.Text = "Button40"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button41.Location = New System.Drawing.Point(431, 139)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(40, 40)
        Me.Button41.TabIndex = 42
        Me.Button41.Text = "Button41"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button42.Location = New System.Drawing.Point(473, 139)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(40, 40)
        Me.Button42.TabIndex = 43
        Me.Button42.Text = "Button42"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button43.Location = New System.Drawing.Point(515, 139)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(40, 40)
        Me.Button43.TabIndex = 44
        Me.Button43.Text = "Button43"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button44.Location = New System.Drawing.Point(557, 139)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(40, 40)
        Me.Button44.TabIndex = 45
        Me.Button44.Text = "Button44"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button45.Location = New System.Drawing.Point(599, 139)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(40, 40)
        Me.Button45.TabIndex = 46
        Me.Button45.Text = "Button45"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button46.Location = New System.Drawing.Point(11, 181)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(40, 40)
        Me.Button46.TabIndex = 47
        Me.Button46.Text = "Button46"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button47.Location = New System.Drawing.Point(53, 181)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(40, 40)
        Me.Button47.TabIndex = 48
        Me.Button47.Text = "Button47"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button48.Location = New System.Drawing.Point(95, 181)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(40, 40)
        Me.Button48.TabIndex = 49
        Me.Button48.Text = "Button48"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button49.Location = New System.Drawing.Point(137, 181)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(40, 40)
        Me.Button49.TabIndex = 50
        Me.Button49.Text = "Button49"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button50.Location = New System.Drawing.Point(179, 181)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(40, 40)
        Me.Button50.TabIndex = 51
        Me.Button50.Text = "Button50"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button51.Location = New System.Drawing.Point(221, 181)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(40, 40)
        Me.Button51.TabIndex = 52
        Me.Button51.Text = "Button51"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button52.Location = New System.Drawing.Point(263, 181)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(40, 40)
        Me.Button52.TabIndex = 53
        Me.Button52.Text = "Button52"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button53.Location = New System.Drawing.Point(305, 181)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(40, 40)
        Me.Button53.TabIndex = 54
        Me.Button53.Text = "Button53"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button54.Location = New System.Drawing.Point(347, 181)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(40, 40)
        Me.Button54.TabIndex = 55
        Me.Button54.Text = "Button54"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button55.Location = New System.Drawing.Point(389, 181)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(40, 40)
        Me.Button55.TabIndex = 56
        Me.Button55.Text = "Button55"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button56.Location = New System.Drawing.Point(431, 181)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(40, 40)
        Me.Button56.TabIndex = 57
        Me.Button56.Text = "Button56"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button57.Location = New System.Drawing.Point(473, 181)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(40, 40)
        Me.Button57.TabIndex = 58
        Me.Button57.Text = "Button57"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button58.Location = New System.Drawing.Point(515, 181)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(40, 40)
        Me.Button58.TabIndex = 59
        Me.Button58.Text = "Button58"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button59.Location = New System.Drawing.Point(557, 181)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(40, 40)
        Me.Button59.TabIndex = 60
        Me.Button59.Text = "Button59"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button60.Location = New System.Drawing.Point(599, 181)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(40, 40)
        Me.Button60.TabIndex = 61
        Me.Button60.Text = "Button60"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button61.Location = New System.Drawing.Point(11, 223)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(40, 40)
        Me.Button61.TabIndex = 62
        Me.Button61.Text = "Button61"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button62.Location = New System.Drawing.Point(53, 223)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(40, 40)
        Me.Button62.TabIndex = 63
        Me.Button62.Text = "Button62"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button63.Location = New System.Drawing.Point(95, 223)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(40, 40)
        Me.Button63.TabIndex = 64
        Me.Button63.Text = "Button63"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button64.Location = New System.Drawing.Point(137, 223)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(40, 40)
        Me.Button64.TabIndex = 65
        Me.Button64.Text = "Button64"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button65.Location = New System.Drawing.Point(179, 223)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(40, 40)
        Me.Button65.TabIndex = 66
        Me.Button65.Text = "Button65"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button66.Location = New System.Drawing.Point(221, 223)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(40, 40)
        Me.Button66.TabIndex = 67
        Me.Button66.Text = "Button66"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button67.Location = New System.Drawing.Point(263, 223)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(40, 40)
        Me.Button67.TabIndex = 68
        Me.Button67.Text = "Button67"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button68.Location = New System.Drawing.Point(305, 223)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(40, 40)
        Me.Button68.TabIndex = 69
        Me.Button68.Text = "Button68"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button69.Location = New System.Drawing.Point(347, 223)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(40, 40)
        Me.Button69.TabIndex = 70
        Me.Button69.Text = "Button69"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button70.Location = New System.Drawing.Point(389, 223)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(40, 40)
        Me.Button70.TabIndex = 71
        Me.Button70.Text = "Button70"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button71.Location = New System.Drawing.Point(431, 223)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(40, 40)
        Me.Button71.TabIndex = 72
        Me.Button71.Text = "Button71"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button72.Location = New System.Drawing.Point(473, 223)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(40, 40)
        Me.Button72.TabIndex = 73
        Me.Button72.Text = "Button72"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button73.Location = New System.Drawing.Point(515, 223)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(40, 40)
        Me.Button73.TabIndex = 74
        Me.Button73.Text = "Button73"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button74.Location = New System.Drawing.Point(557, 223)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(40, 40)
        Me.Button74.TabIndex = 75
        Me.Button74.Text = "Button74"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button75.Location = New System.Drawing.Point(599, 223)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(40, 40)
        Me.Button75.TabIndex = 76
        Me.Button75.Text = "Button75"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button76.Location = New System.Drawing.Point(11, 265)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(40, 40)
        Me.Button76.TabIndex = 77
        Me.Button76.Text = "Button76"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button77.Location = New System.Drawing.Point(53, 265)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(40, 40)
        Me.Button77.TabIndex = 78
        Me.Button77.Text = "Button77"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button78.Location = New System.Drawing.Point(95, 265)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(40, 40)
        Me.Button78.TabIndex = 79
        Me.Button78.Text = "Button78"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button79.Location = New System.Drawing.Point(137, 265)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(40, 40)
        Me.Button79.TabIndex = 80
        Me.Button79.Text = "Button79"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button80.Location = New System.Drawing.Point(179, 265)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(40, 40)
        Me.Button80.TabIndex = 81
        Me.Button80.Text = "Button80"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button81.Location = New System.Drawing.Point(221, 265)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(40, 40)
        Me.Button81.TabIndex = 82
        Me.Button81.Text = "Button81"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button82.Location = New System.Drawing.Point(263, 265)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(40, 40)
        Me.Button82.TabIndex = 83
        Me.Button82.Text = "Button82"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button83.Location = New System.Drawing.Point(305, 265)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(40, 40)
        Me.Button83.TabIndex = 84
        Me.Button83.Text = "Button83"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button84.Location = New System.Drawing.Point(347, 265)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(40, 40)
        Me.Button84.TabIndex = 85
        Me.Button84.Text = "Button84"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button85.Location = New System.Drawing.Point(389, 265)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(40, 40)
        Me.Button85.TabIndex = 86
        Me.Button85.Text = "Button85"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button86.Location = New System.Drawing.Point(431, 265)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(40, 40)
        Me.Button86.TabIndex = 87
        Me.Button86.Text = "Button86"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button87.Location = New System.Drawing.Point(473, 265)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(40, 40)
        Me.Button87.TabIndex = 88
        Me.Button87.Text = "Button87"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button88.Location = New System.Drawing.Point(515, 265)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(40, 40)
        Me.Button88.TabIndex = 89
        Me.Button88.Text = "Button88"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button89.Location = New System.Drawing.Point(557, 265)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(40, 40)
        Me.Button89.TabIndex = 90
        Me.Button89.Text = "Button89"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button90.Location = New System.Drawing.Point(599, 265)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(40, 40)
        Me.Button90.TabIndex = 91
        Me.Button90.Text = "Button90"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button91.Location = New System.Drawing.Point(11, 307)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(40, 40)
        Me.Button91.TabIndex = 92
        Me.Button91.Text = "Button91"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button92.Location = New System.Drawing.Point(53, 307)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(40, 40)
        Me.Button92.TabIndex = 93
        Me.Button92.Text = "Button92"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button93.Location = New System.Drawing.Point(95, 307)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(40, 40)
        Me.Button93.TabIndex = 94
        Me.Button93.Text = "Button93"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button94.Location = New System.Drawing.Point(137, 307)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(40, 40)
        Me.Button94.TabIndex = 95
        Me.Button94.Text = "Button94"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button95.Location = New System.Drawing.Point(179, 307)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(40, 40)
        Me.Button95.TabIndex = 96
        Me.Button95.Text = "Button95"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button96.Location = New System.Drawing.Point(221, 307)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(40, 40)
        Me.Button96.TabIndex = 97
        Me.Button96.Text = "Button96"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button97.Location = New System.Drawing.Point(263, 307)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(40, 40)
        Me.Button97.TabIndex = 98
        Me.Button97.Text = "Button97"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button98.Location = New System.Drawing.Point(305, 307)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(40, 40)
        Me.Button98.TabIndex = 99
        Me.Button98.Text = "Button98"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button99.Location = New System.Drawing.Point(347, 307)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(40, 40)
        Me.Button99.TabIndex = 100
        Me.Button99.Text = "Button99"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button100.Location = New System.Drawing.Point(389, 307)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(40, 40)
        Me.Button100.TabIndex = 101
        Me.Button100.Text = "Button100"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(431, 307)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(40, 40)
        Me.Button101.TabIndex = 102
        Me.Button101.Text = "Button101"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button102
        '
        Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(473, 307)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(40, 40)
        Me.Button102.TabIndex = 103
        Me.Button102.Text = "Button102"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button103.Location = New System.Drawing.Point(515, 307)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(40, 40)
        Me.Button103.TabIndex = 104
        Me.Button103.Text = "Button103"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button104.Location = New System.Drawing.Point(557, 307)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(40, 40)
        Me.Button104.TabIndex = 105
        Me.Button104.Text = "Button104"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button105.Location = New System.Drawing.Point(599, 307)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(40, 40)
        Me.Button105.TabIndex = 106
        Me.Button105.Text = "Button105"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button106.Location = New System.Drawing.Point(11, 349)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(40, 40)
        Me.Button106.TabIndex = 107
        Me.Button106.Text = "Button106"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button107.Location = New System.Drawing.Point(53, 349)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(40, 40)
        Me.Button107.TabIndex = 108
        Me.Button107.Text = "Button107"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button108.Location = New System.Drawing.Point(95, 349)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(40, 40)
        Me.Button108.TabIndex = 109
        Me.Button108.Text = "Button108"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button109.Location = New System.Drawing.Point(137, 349)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(40, 40)
        Me.Button109.TabIndex = 110
        Me.Button109.Text = "Button109"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button110.Location = New System.Drawing.Point(179, 349)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(40, 40)
        Me.Button110.TabIndex = 111
        Me.Button110.Text = "Button110"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button111.Location = New System.Drawing.Point(221, 349)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(40, 40)
        Me.Button111.TabIndex = 112
        Me.Button111.Text = "Button111"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button112.Location = New System.Drawing.Point(263, 349)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(40, 40)
        Me.Button112.TabIndex = 113
        Me.Button112.Text = "Button112"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button113.Location = New System.Drawing.Point(305, 349)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(40, 40)
        Me.Button113.TabIndex = 114
        Me.Button113.Text = "Button113"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button114.Location = New System.Drawing.Point(347, 349)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(40, 40)
        Me.Button114.TabIndex = 115
        Me.Button114.Text = "Button114"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button115.Location = New System.Drawing.Point(389, 349)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(40, 40)
        Me.Button115.TabIndex = 116
        Me.Button115.Text = "Button115"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button116.Location = New System.Drawing.Point(431, 349)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(40, 40)
        Me.Button116.TabIndex = 117
        Me.Button116.Text = "Button116"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button117.Location = New System.Drawing.Point(473, 349)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(40, 40)
        Me.Button117.TabIndex = 118
        Me.Button117.Text = "Button117"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button118.Location = New System.Drawing.Point(515, 349)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(40, 40)
        Me.Button118.TabIndex = 119
        Me.Button118.Text = "Button118"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button119.Location = New System.Drawing.Point(557, 349)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(40, 40)
        Me.Button119.TabIndex = 120
        Me.Button119.Text = "Button119"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button120.Location = New System.Drawing.Point(599, 349)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(40, 40)
        Me.Button120.TabIndex = 121
        Me.Button120.Text = "Button120"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button121.Location = New System.Drawing.Point(11, 391)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(40, 40)
        Me.Button121.TabIndex = 122
        Me.Button121.Text = "Button121"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button122.Location = New System.Drawing.Point(53, 391)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(40, 40)
        Me.Button122.TabIndex = 123
        Me.Button122.Text = "Button122"
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button123.Location = New System.Drawing.Point(95, 391)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(40, 40)
        Me.Button123.TabIndex = 124
        Me.Button123.Text = "Button123"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button124.Location = New System.Drawing.Point(137, 391)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(40, 40)
        Me.Button124.TabIndex = 125
        Me.Button124.Text = "Button124"
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button125.Location = New System.Drawing.Point(179, 391)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(40, 40)
        Me.Button125.TabIndex = 126
        Me.Button125.Text = "Button125"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button126.Location = New System.Drawing.Point(221, 391)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(40, 40)
        Me.Button126.TabIndex = 127
        Me.Button126.Text = "Button126"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button127.Location = New System.Drawing.Point(263, 391)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(40, 40)
        Me.Button127.TabIndex = 128
        Me.Button127.Text = "Button127"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button128.Location = New System.Drawing.Point(305, 391)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(40, 40)
        Me.Button128.TabIndex = 129
        Me.Button128.Text = "Button128"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button129.Location = New System.Drawing.Point(347, 391)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(40, 40)
        Me.Button129.TabIndex = 130
        Me.Button129.Text = "Button129"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button130.Location = New System.Drawing.Point(389, 391)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(40, 40)
        Me.Button130.TabIndex = 131
        Me.Button130.Text = "Button130"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button131.Location = New System.Drawing.Point(431, 391)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(40, 40)
        Me.Button131.TabIndex = 132
        Me.Button131.Text = "Button131"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button132.Location = New System.Drawing.Point(473, 391)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(40, 40)
        Me.Button132.TabIndex = 133
        Me.Button132.Text = "Button132"
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button133.Location = New System.Drawing.Point(515, 391)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(40, 40)
        Me.Button133.TabIndex = 134
        Me.Button133.Text = "Button133"
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button134.Location = New System.Drawing.Point(557, 391)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(40, 40)
        Me.Button134.TabIndex = 135
        Me.Button134.Text = "Button134"
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button135.Location = New System.Drawing.Point(599, 391)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(40, 40)
        Me.Button135.TabIndex = 136
        Me.Button135.Text = "Button135"
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button136.Location = New System.Drawing.Point(11, 433)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(40, 40)
        Me.Button136.TabIndex = 137
        Me.Button136.Text = "Button136"
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button137.Location = New System.Drawing.Point(53, 433)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(40, 40)
        Me.Button137.TabIndex = 138
        Me.Button137.Text = "Button137"
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button138.Location = New System.Drawing.Point(95, 433)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(40, 40)
        Me.Button138.TabIndex = 139
        Me.Button138.Text = "Button138"
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button139.Location = New System.Drawing.Point(137, 433)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(40, 40)
        Me.Button139.TabIndex = 140
        Me.Button139.Text = "Button139"
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button140.Location = New System.Drawing.Point(179, 433)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(40, 40)
        Me.Button140.TabIndex = 141
        Me.Button140.Text = "Button140"
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button141.Location = New System.Drawing.Point(221, 433)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(40, 40)
        Me.Button141.TabIndex = 142
        Me.Button141.Text = "Button141"
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button142.Location = New System.Drawing.Point(263, 433)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(40, 40)
        Me.Button142.TabIndex = 143
        Me.Button142.Text = "Button142"
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button143.Location = New System.Drawing.Point(305, 433)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(40, 40)
        Me.Button143.TabIndex = 144
        Me.Button143.Text = "Button143"
        Me.Button143.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button144.Location = New System.Drawing.Point(347, 433)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(40, 40)
        Me.Button144.TabIndex = 145
        Me.Button144.Text = "Button144"
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button145.Location = New System.Drawing.Point(389, 433)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(40, 40)
        Me.Button145.TabIndex = 146
        Me.Button145.Text = "Button145"
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button146.Location = New System.Drawing.Point(431, 433)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(40, 40)
        Me.Button146.TabIndex = 147
        Me.Button146.Text = "Button146"
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button147.Location = New System.Drawing.Point(473, 433)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(40, 40)
        Me.Button147.TabIndex = 148
        Me.Button147.Text = "Button147"
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button148.Location = New System.Drawing.Point(515, 433)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(40, 40)
        Me.Button148.TabIndex = 149
        Me.Button148.Text = "Button148"
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button149.Location = New System.Drawing.Point(557, 433)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(40, 40)
        Me.Button149.TabIndex = 150
        Me.Button149.Text = "Button149"
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button150.Location = New System.Drawing.Point(599, 433)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(40, 40)
        Me.Button150.TabIndex = 151
        Me.Button150.Text = "Button150"
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button151.Location = New System.Drawing.Point(11, 475)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(40, 40)
        Me.Button151.TabIndex = 152
        Me.Button151.Text = "Button151"
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button152.Location = New System.Drawing.Point(53, 475)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(40, 40)
        Me.Button152.TabIndex = 153
        Me.Button152.Text = "Button152"
        Me.Button152.UseVisualStyleBackColor = True
        '
        'Button153
        '
        Me.Button153.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button153.Location = New System.Drawing.Point(95, 475)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(40, 40)
        Me.Button153.TabIndex = 154
        Me.Button153.Text = "Button153"
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button154.Location = New System.Drawing.Point(137, 475)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(40, 40)
        Me.Button154.TabIndex = 155
        Me.Button154.Text = "Button154"
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button155.Location = New System.Drawing.Point(179, 475)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(40, 40)
        Me.Button155.TabIndex = 156
        Me.Button155.Text = "Button155"
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Button156
        '
        Me.Button156.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button156.Location = New System.Drawing.Point(221, 475)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(40, 40)
        Me.Button156.TabIndex = 157
        Me.Button156.Text = "Button156"
        Me.Button156.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button157.Location = New System.Drawing.Point(263, 475)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(40, 40)
        Me.Button157.TabIndex = 158
        Me.Button157.Text = "Button157"
        Me.Button157.UseVisualStyleBackColor = True
        '
        'Button158
        '
        Me.Button158.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button158.Location = New System.Drawing.Point(305, 475)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(40, 40)
        Me.Button158.TabIndex = 159
        Me.Button158.Text = "Button158"
        Me.Button158.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button159.Location = New System.Drawing.Point(347, 475)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(40, 40)
        Me.Button159.TabIndex = 160
        Me.Button159.Text = "Button159"
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button160.Location = New System.Drawing.Point(389, 475)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(40, 40)
        Me.Button160.TabIndex = 161
        Me.Button160.Text = "Button160"
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Button161
        '
        Me.Button161.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button161.Location = New System.Drawing.Point(431, 475)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(40, 40)
        Me.Button161.TabIndex = 162
        Me.Button161.Text = "Button161"
        Me.Button161.UseVisualStyleBackColor = True
        '
        'Button162
        '
        Me.Button162.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button162.Location = New System.Drawing.Point(473, 475)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(40, 40)
        Me.Button162.TabIndex = 163
        Me.Button162.Text = "Button162"
        Me.Button162.UseVisualStyleBackColor = True
        '
        'Button163
        '
        Me.Button163.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button163.Location = New System.Drawing.Point(515, 475)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(40, 40)
        Me.Button163.TabIndex = 164
        Me.Button163.Text = "Button163"
        Me.Button163.UseVisualStyleBackColor = True
        '
        'Button164
        '
        Me.Button164.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button164.Location = New System.Drawing.Point(557, 475)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(40, 40)
        Me.Button164.TabIndex = 165
        Me.Button164.Text = "Button164"
        Me.Button164.UseVisualStyleBackColor = True
        '
        'Button165
        '
        Me.Button165.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button165.Location = New System.Drawing.Point(599, 475)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(40, 40)
        Me.Button165.TabIndex = 166
        Me.Button165.Text = "Button165"
        Me.Button165.UseVisualStyleBackColor = True
        '
        'Button166
        '
        Me.Button166.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button166.Location = New System.Drawing.Point(11, 517)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(40, 40)
        Me.Button166.TabIndex = 167
        Me.Button166.Text = "Button166"
        Me.Button166.UseVisualStyleBackColor = True
        '
        'Button167
        '
        Me.Button167.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button167.Location = New System.Drawing.Point(53, 517)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(40, 40)
        Me.Button167.TabIndex = 168
        Me.Button167.Text = "Button167"
        Me.Button167.UseVisualStyleBackColor = True
        '
        'Button168
        '
        Me.Button168.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button168.Location = New System.Drawing.Point(95, 517)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(40, 40)
        Me.Button168.TabIndex = 169
        Me.Button168.Text = "Button168"
        Me.Button168.UseVisualStyleBackColor = True
        '
        'Button169
        '
        Me.Button169.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button169.Location = New System.Drawing.Point(137, 517)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(40, 40)
        Me.Button169.TabIndex = 170
        Me.Button169.Text = "Button169"
        Me.Button169.UseVisualStyleBackColor = True
        '
        'Button170
        '
        Me.Button170.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button170.Location = New System.Drawing.Point(179, 517)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(40, 40)
        Me.Button170.TabIndex = 171
        Me.Button170.Text = "Button170"
        Me.Button170.UseVisualStyleBackColor = True
        '
        'Button171
        '
        Me.Button171.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button171.Location = New System.Drawing.Point(221, 517)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(40, 40)
        Me.Button171.TabIndex = 172
        Me.Button171.Text = "Button171"
        Me.Button171.UseVisualStyleBackColor = True
        '
        'Button172
        '
        Me.Button172.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button172.Location = New System.Drawing.Point(263, 517)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(40, 40)
        Me.Button172.TabIndex = 173
        Me.Button172.Text = "Button172"
        Me.Button172.UseVisualStyleBackColor = True
        '
        'Button173
        '
        Me.Button173.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button173.Location = New System.Drawing.Point(305, 517)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(40, 40)
        Me.Button173.TabIndex = 174
        Me.Button173.Text = "Button173"
        Me.Button173.UseVisualStyleBackColor = True
        '
        'Button174
        '
        Me.Button174.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button174.Location = New System.Drawing.Point(347, 517)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(40, 40)
        Me.Button174.TabIndex = 175
        Me.Button174.Text = "Button174"
        Me.Button174.UseVisualStyleBackColor = True
        '
        'Button175
        '
        Me.Button175.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button175.Location = New System.Drawing.Point(389, 517)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(40, 40)
        Me.Button175.TabIndex = 176
        Me.Button175.Text = "Button175"
        Me.Button175.UseVisualStyleBackColor = True
        '
        'Button176
        '
        Me.Button176.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button176.Location = New System.Drawing.Point(431, 517)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(40, 40)
        Me.Button176.TabIndex = 177
        Me.Button176.Text = "Button176"
        Me.Button176.UseVisualStyleBackColor = True
        '
        'Button177
        '
        Me.Button177.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button177.Location = New System.Drawing.Point(473, 517)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(40, 40)
        Me.Button177.TabIndex = 178
        Me.Button177.Text = "Button177"
        Me.Button177.UseVisualStyleBackColor = True
        '
        'Button178
        '
        Me.Button178.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button178.Location = New System.Drawing.Point(515, 517)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(40, 40)
        Me.Button178.TabIndex = 179
        Me.Button178.Text = "Button178"
        Me.Button178.UseVisualStyleBackColor = True
        '
        'Button179
        '
        Me.Button179.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button179.Location = New System.Drawing.Point(557, 517)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(40, 40)
        Me.Button179.TabIndex = 180
        Me.Button179.Text = "Button179"
        Me.Button179.UseVisualStyleBackColor = True
        '
        'Button180
        '
        Me.Button180.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button180.Location = New System.Drawing.Point(599, 517)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(40, 40)
        Me.Button180.TabIndex = 181
        Me.Button180.Text = "Button180"
        Me.Button180.UseVisualStyleBackColor = True
        '
        'Button181
        '
        Me.Button181.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button181.Location = New System.Drawing.Point(11, 559)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(40, 40)
        Me.Button181.TabIndex = 182
        Me.Button181.Text = "Button181"
        Me.Button181.UseVisualStyleBackColor = True
        '
        'Button182
        '
        Me.Button182.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button182.Location = New System.Drawing.Point(53, 559)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(40, 40)
        Me.Button182.TabIndex = 183
        Me.Button182.Text = "Button182"
        Me.Button182.UseVisualStyleBackColor = True
        '
        'Button183
        '
        Me.Button183.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button183.Location = New System.Drawing.Point(95, 559)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(40, 40)
        Me.Button183.TabIndex = 184
        Me.Button183.Text = "Button183"
        Me.Button183.UseVisualStyleBackColor = True
        '
        'Button184
        '
        Me.Button184.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button184.Location = New System.Drawing.Point(137, 559)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(40, 40)
        Me.Button184.TabIndex = 185
        Me.Button184.Text = "Button184"
        Me.Button184.UseVisualStyleBackColor = True
        '
        'Button185
        '
        Me.Button185.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button185.Location = New System.Drawing.Point(179, 559)
        Me.Button185.Name = "Button185"
        Me.Button185.Size = New System.Drawing.Size(40, 40)
        Me.Button185.TabIndex = 186
        Me.Button185.Text = "Button185"
        Me.Button185.UseVisualStyleBackColor = True
        '
        'Button186
        '
        Me.Button186.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button186.Location = New System.Drawing.Point(221, 559)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(40, 40)
        Me.Button186.TabIndex = 187
        Me.Button186.Text = "Button186"
        Me.Button186.UseVisualStyleBackColor = True
        '
        'Button187
        '
        Me.Button187.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button187.Location = New System.Drawing.Point(263, 559)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(40, 40)
        Me.Button187.TabIndex = 188
        Me.Button187.Text = "Button187"
        Me.Button187.UseVisualStyleBackColor = True
        '
        'Button188
        '
        Me.Button188.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button188.Location = New System.Drawing.Point(305, 559)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(40, 40)
        Me.Button188.TabIndex = 189
        Me.Button188.Text = "Button188"
        Me.Button188.UseVisualStyleBackColor = True
        '
        'Button189
        '
        Me.Button189.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button189.Location = New System.Drawing.Point(347, 559)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(40, 40)
        Me.Button189.TabIndex = 190
        Me.Button189.Text = "Button189"
        Me.Button189.UseVisualStyleBackColor = True
        '
        'Button190
        '
        Me.Button190.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button190.Location = New System.Drawing.Point(389, 559)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(40, 40)
        Me.Button190.TabIndex = 191
        Me.Button190.Text = "Button190"
        Me.Button190.UseVisualStyleBackColor = True
        '
        'Button191
        '
        Me.Button191.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button191.Location = New System.Drawing.Point(431, 559)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(40, 40)
        Me.Button191.TabIndex = 192
        Me.Button191.Text = "Button191"
        Me.Button191.UseVisualStyleBackColor = True
        '
        'Button192
        '
        Me.Button192.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button192.Location = New System.Drawing.Point(473, 559)
        Me.Button192.Name = "Button192"
        Me.Button192.Size = New System.Drawing.Size(40, 40)
        Me.Button192.TabIndex = 193
        Me.Button192.Text = "Button192"
        Me.Button192.UseVisualStyleBackColor = True
        '
        'Button193
        '
        Me.Button193.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button193.Location = New System.Drawing.Point(515, 559)
        Me.Button193.Name = "Button193"
        Me.Button193.Size = New System.Drawing.Size(40, 40)
        Me.Button193.TabIndex = 194
        Me.Button193.Text = "Button193"
        Me.Button193.UseVisualStyleBackColor = True
        '
        'Button194
        '
        Me.Button194.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button194.Location = New System.Drawing.Point(557, 559)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(40, 40)
        Me.Button194.TabIndex = 195
        Me.Button194.Text = "Button194"
        Me.Button194.UseVisualStyleBackColor = True
        '
        'Button195
        '
        Me.Button195.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button195.Location = New System.Drawing.Point(599, 559)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(40, 40)
        Me.Button195.TabIndex = 196
        Me.Button195.Text = "Button195"
        Me.Button195.UseVisualStyleBackColor = True
        '
        'Button196
        '
        Me.Button196.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button196.Location = New System.Drawing.Point(11, 601)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(40, 40)
        Me.Button196.TabIndex = 197
        Me.Button196.Text = "Button196"
        Me.Button196.UseVisualStyleBackColor = True
        '
        'Button197
        '
        Me.Button197.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button197.Location = New System.Drawing.Point(53, 601)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(40, 40)
        Me.Button197.TabIndex = 198
        Me.Button197.Text = "Button197"
        Me.Button197.UseVisualStyleBackColor = True
        '
        'Button198
        '
        Me.Button198.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button198.Location = New System.Drawing.Point(95, 601)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(40, 40)
        Me.Button198.TabIndex = 199
        Me.Button198.Text = "Button198"
        Me.Button198.UseVisualStyleBackColor = True
        '
        'Button199
        '
        Me.Button199.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button199.Location = New System.Drawing.Point(137, 601)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(40, 40)
        Me.Button199.TabIndex = 200
        Me.Button199.Text = "Button199"
        Me.Button199.UseVisualStyleBackColor = True
        '
        'Button200
        '
        Me.Button200.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button200.Location = New System.Drawing.Point(179, 601)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(40, 40)
        Me.Button200.TabIndex = 201
        Me.Button200.Text = "Button200"
        Me.Button200.UseVisualStyleBackColor = True
        '
        'Button201
        '
        Me.Button201.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button201.Location = New System.Drawing.Point(221, 601)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(40, 40)
        Me.Button201.TabIndex = 202
        Me.Button201.Text = "Button201"
        Me.Button201.UseVisualStyleBackColor = True
        '
        'Button202
        '
        Me.Button202.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button202.Location = New System.Drawing.Point(263, 601)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(40, 40)
        Me.Button202.TabIndex = 203
        Me.Button202.Text = "Button202"
        Me.Button202.UseVisualStyleBackColor = True
        '
        'Button203
        '
        Me.Button203.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button203.Location = New System.Drawing.Point(305, 601)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(40, 40)
        Me.Button203.TabIndex = 204
        Me.Button203.Text = "Button203"
        Me.Button203.UseVisualStyleBackColor = True
        '
        'Button204
        '
        Me.Button204.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button204.Location = New System.Drawing.Point(347, 601)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(40, 40)
        Me.Button204.TabIndex = 205
        Me.Button204.Text = "Button204"
        Me.Button204.UseVisualStyleBackColor = True
        '
        'Button205
        '
        Me.Button205.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button205.Location = New System.Drawing.Point(393, 601)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(40, 40)
        Me.Button205.TabIndex = 206
        Me.Button205.Text = "Button205"
        Me.Button205.UseVisualStyleBackColor = True
        '
        'Button206
        '
        Me.Button206.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button206.Location = New System.Drawing.Point(431, 601)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(40, 40)
        Me.Button206.TabIndex = 207
        Me.Button206.Text = "Button206"
        Me.Button206.UseVisualStyleBackColor = True
        '
        'Button207
        '
        Me.Button207.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button207.Location = New System.Drawing.Point(473, 601)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(40, 40)
        Me.Button207.TabIndex = 208
        Me.Button207.Text = "Button207"
        Me.Button207.UseVisualStyleBackColor = True
        '
        'Button208
        '
        Me.Button208.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button208.Location = New System.Drawing.Point(515, 601)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(40, 40)
        Me.Button208.TabIndex = 209
        Me.Button208.Text = "Button208"
        Me.Button208.UseVisualStyleBackColor = True
        '
        'Button209
        '
        Me.Button209.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button209.Location = New System.Drawing.Point(557, 601)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(40, 40)
        Me.Button209.TabIndex = 210
        Me.Button209.Text = "Button209"
        Me.Button209.UseVisualStyleBackColor = True
        '
        'Button210
        '
        Me.Button210.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button210.Location = New System.Drawing.Point(599, 601)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(40, 40)
        Me.Button210.TabIndex = 211
        Me.Button210.Text = "Button210"
        Me.Button210.UseVisualStyleBackColor = True
        '
        'Button211
        '
        Me.Button211.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button211.Location = New System.Drawing.Point(11, 643)
        Me.Button211.Name = "Button211"
        Me.Button211.Size = New System.Drawing.Size(40, 40)
        Me.Button211.TabIndex = 212
        Me.Button211.Text = "Button211"
        Me.Button211.UseVisualStyleBackColor = True
        '
        'Button212
        '
        Me.Button212.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button212.Location = New System.Drawing.Point(53, 643)
        Me.Button212.Name = "Button212"
        Me.Button212.Size = New System.Drawing.Size(40, 40)
        Me.Button212.TabIndex = 213
        Me.Button212.Text = "Button212"
        Me.Button212.UseVisualStyleBackColor = True
        '
        'Button213
        '
        Me.Button213.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button213.Location = New System.Drawing.Point(95, 643)
        Me.Button213.Name = "Button213"
        Me.Button213.Size = New System.Drawing.Size(40, 40)
        Me.Button213.TabIndex = 214
        Me.Button213.Text = "Button213"
        Me.Button213.UseVisualStyleBackColor = True
        '
        'Button214
        '
        Me.Button214.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button214.Location = New System.Drawing.Point(137, 643)
        Me.Button214.Name = "Button214"
        Me.Button214.Size = New System.Drawing.Size(40, 40)
        Me.Button214.TabIndex = 215
        Me.Button214.Text = "Button214"
        Me.Button214.UseVisualStyleBackColor = True
        '
        'Button215
        '
        Me.Button215.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button215.Location = New System.Drawing.Point(179, 643)
        Me.Button215.Name = "Button215"
        Me.Button215.Size = New System.Drawing.Size(40, 40)
        Me.Button215.TabIndex = 216
        Me.Button215.Text = "Button215"
        Me.Button215.UseVisualStyleBackColor = True
        '
        'Button216
        '
        Me.Button216.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button216.Location = New System.Drawing.Point(221, 643)
        Me.Button216.Name = "Button216"
        Me.Button216.Size = New System.Drawing.Size(40, 40)
        Me.Button216.TabIndex = 217
        Me.Button216.Text = "Button216"
        Me.Button216.UseVisualStyleBackColor = True
        '
        'Button217
        '
        Me.Button217.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button217.Location = New System.Drawing.Point(263, 643)
        Me.Button217.Name = "Button217"
        Me.Button217.Size = New System.Drawing.Size(40, 40)
        Me.Button217.TabIndex = 218
        Me.Button217.Text = "Button217"
        Me.Button217.UseVisualStyleBackColor = True
        '
        'Button218
        '
        Me.Button218.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button218.Location = New System.Drawing.Point(305, 643)
        Me.Button218.Name = "Button218"
        Me.Button218.Size = New System.Drawing.Size(40, 40)
        Me.Button218.TabIndex = 219
        Me.Button218.Text = "Button218"
        Me.Button218.UseVisualStyleBackColor = True
        '
        'Button219
        '
        Me.Button219.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button219.Location = New System.Drawing.Point(347, 643)
        Me.Button219.Name = "Button219"
        Me.Button219.Size = New System.Drawing.Size(40, 40)
        Me.Button219.TabIndex = 220
        Me.Button219.Text = "Button219"
        Me.Button219.UseVisualStyleBackColor = True
        '
        'Button220
        '
        Me.Button220.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button220.Location = New System.Drawing.Point(389, 643)
        Me.Button220.Name = "Button220"
        Me.Button220.Size = New System.Drawing.Size(40, 40)
        Me.Button220.TabIndex = 221
        Me.Button220.Text = "Button220"
        Me.Button220.UseVisualStyleBackColor = True
        '
        'Button221
        '
        Me.Button221.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button221.Location = New System.Drawing.Point(431, 643)
        Me.Button221.Name = "Button221"
        Me.Button221.Size = New System.Drawing.Size(40, 40)
        Me.Button221.TabIndex = 222
        Me.Button221.Text = "Button221"
        Me.Button221.UseVisualStyleBackColor = True
        '
        'Button222
        '
        Me.Button222.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button222.Location = New System.Drawing.Point(475, 643)
        Me.Button222.Name = "Button222"
        Me.Button222.Size = New System.Drawing.Size(40, 40)
        Me.Button222.TabIndex = 223
        Me.Button222.Text = "Button222"
        Me.Button222.UseVisualStyleBackColor = True
        '
        'Button223
        '
        Me.Button223.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button223.Location = New System.Drawing.Point(515, 643)
        Me.Button223.Name = "Button223"
        Me.Button223.Size = New System.Drawing.Size(40, 40)
        Me.Button223.TabIndex = 224
        Me.Button223.Text = "Button223"
        Me.Button223.UseVisualStyleBackColor = True
        '
        'Button224
        '
        Me.Button224.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button224.Location = New System.Drawing.Point(557, 643)
        Me.Button224.Name = "Button224"
        Me.Button224.Size = New System.Drawing.Size(40, 40)
        Me.Button224.TabIndex = 225
        Me.Button224.Text = "Button224"
        Me.Button224.UseVisualStyleBackColor = True
        '
        'Button225
        '
        Me.Button225.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button225.Location = New System.Drawing.Point(599, 643)
        Me.Button225.Name = "Button225"
        Me.Button225.Size = New System.Drawing.Size(40, 40)
        Me.Button225.TabIndex = 226
        Me.Button225.Text = "Button225"
        Me.Button225.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 696)
        Me.Controls.Add(Me.Button225)
        Me.Controls.Add(Me.Button224)
        Me.Controls.Add(Me.Button223)
        Me.Controls.Add(Me.Button222)
        Me.Controls.Add(Me.Button221)
        Me.Controls.Add(Me.Button220)
        Me.Controls.Add(Me.Button219)
        Me.Controls.Add(Me.Button218)
        Me.Controls.Add(Me.Button217)
        Me.Controls.Add(Me.Button216)
        Me.Controls.Add(Me.Button215)
        Me.Controls.Add(Me.Button214)
        Me.Controls.Add(Me.Button213)
        Me.Controls.Add(Me.Button212)
        Me.Controls.Add(Me.Button211)
        Me.Controls.Add(Me.Button210)
        Me.Controls.Add(Me.Button209)
        Me.Controls.Add(Me.Button208)
        Me.Controls.Add(Me.Button207)
        Me.Controls.Add(Me.Button206)
        Me.Controls.Add(Me.Button205)
        Me.Controls.Add(Me.Button204)
        Me.Controls.Add(Me.Button203)
        Me.Controls.Add(Me.Button202)
        Me.Controls.Add(Me.Button201)
        Me.Controls.Add(Me.Button200)
        Me.Controls.Add(Me.Button199)
        Me.Controls.Add(Me.Button198)
        Me.Controls.Add(Me.Button197)
        Me.Controls.Add(Me.Button196)
        Me.Controls.Add(Me.Button195)
        Me.Controls.Add(Me.Button194)
        Me.Controls.Add(Me.Button193)
        Me.Controls.Add(Me.Button192)
        Me.Controls.Add(Me.Button191)
        Me.Controls.Add(Me.Button190)
        Me.Controls.Add(Me.Button189)
        Me.Controls.Add(Me.Button188)
        Me.Controls.Add(Me.Button187)
        Me.Controls.Add(Me.Button186)
        Me.Controls.Add(Me.Button185)
        Me.Controls.Add(Me.Button184)
        Me.Controls.Add(Me.Button183)
        Me.Controls.Add(Me.Button182)
        Me.Controls.Add(Me.Button181)
        Me.Controls.Add(Me.Button180)
        Me.Controls.Add(Me.Button179)
        Me.Controls.Add(Me.Button178)
        Me.Controls.Add(Me.Button177)
        Me.Controls.Add(Me.Button176)
        Me.Controls.Add(Me.Button175)
        Me.Controls.Add(Me.Button174)
        Me.Controls.Add(Me.Button173)
        Me.Controls.Add(Me.Button172)
        Me.Controls.Add(Me.Button171)
        Me.Controls.Add(Me.Button170)
        Me.Controls.Add(Me.Button169)
        Me.Controls.Add(Me.Button168)
        Me.Controls.Add(Me.Button167)
        Me.Controls.Add(Me.Button166)
        Me.Controls.Add(Me.Button165)
        Me.Controls.Add(Me.Button164)
        Me.Controls.Add(Me.Button163)
        Me.Controls.Add(Me.Button162)
        Me.Controls.Add(Me.Button161)
        Me.Controls.Add(Me.Button160)
        Me.Controls.Add(Me.Button159)
        Me.Controls.Add(Me.Button158)
        Me.Controls.Add(Me.Button157)
        Me.Controls.Add(Me.Button156)
        Me.Controls.Add(Me.Button155)
        Me.Controls.Add(Me.Button154)
        Me.Controls.Add(Me.Button153)
        Me.Controls.Add(Me.Button152)
        Me.Controls.Add(Me.Button151)
        Me.Controls.Add(Me.Button150)
        Me.Controls.Add(Me.Button149)
        Me.Controls.Add(Me.Button148)
        Me.Controls.Add(Me.Button147)
        Me.Controls.Add(Me.Button146)
        Me.Controls.Add(Me.Button145)
        Me.Controls.Add(Me.Button144)
        Me.Controls.Add(Me.Button143)
        Me.Controls.Add(Me.Button142)
        Me.Controls.Add(Me.Button141)
        Me.Controls.Add(Me.Button140)
        Me.Controls.Add(Me.Button139)
        Me.Controls.Add(Me.Button138)
        Me.Controls.Add(Me.Button137)
        Me.Controls.Add(Me.Button136)
        Me.Controls.Add(Me.Button135)
        Me.Controls.Add(Me.Button134)
        Me.Controls.Add(Me.Button133)
        Me.Controls.Add(Me.Button132)
        Me.Controls.Add(Me.Button131)
        Me.Controls.Add(Me.Button130)
        Me.Controls.Add(Me.Button129)
        Me.Controls.Add(Me.Button128)
        Me.Controls.Add(Me.Button127)
        Me.Controls.Add(Me.Button126)
        Me.Controls.Add(Me.Button125)
        Me.Controls.Add(Me.Button124)
        Me.Controls.Add(Me.Button123)
        Me.Controls.Add(Me.Button122)
        Me.Controls.Add(Me.Button121)
        Me.Controls.Add(Me.Button120)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.Button118)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.Button116)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.Button114)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.Button109)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Self-Organizing Maps"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents Button148 As System.Windows.Forms.Button
    Friend WithEvents Button149 As System.Windows.Forms.Button
    Friend WithEvents Button150 As System.Windows.Forms.Button
    Friend WithEvents Button151 As System.Windows.Forms.Button
    Friend WithEvents Button152 As System.Windows.Forms.Button
    Friend WithEvents Button153 As System.Windows.Forms.Button
    Friend WithEvents Button154 As System.Windows.Forms.Button
    Friend WithEvents Button155 As System.Windows.Forms.Button
    Friend WithEvents Button156 As System.Windows.Forms.Button
    Friend WithEvents Button157 As System.Windows.Forms.Button
    Friend WithEvents Button158 As System.Windows.Forms.Button
    Friend WithEvents Button159 As System.Windows.Forms.Button
    Friend WithEvents Button160 As System.Windows.Forms.Button
    Friend WithEvents Button161 As System.Windows.Forms.Button
    Friend WithEvents Button162 As System.Windows.Forms.Button
    Friend WithEvents Button163 As System.Windows.Forms.Button
    Friend WithEvents Button164 As System.Windows.Forms.Button
    Friend WithEvents Button165 As System.Windows.Forms.Button
    Friend WithEvents Button166 As System.Windows.Forms.Button
    Friend WithEvents Button167 As System.Windows.Forms.Button
    Friend WithEvents Button168 As System.Windows.Forms.Button
    Friend WithEvents Button169 As System.Windows.Forms.Button
    Friend WithEvents Button170 As System.Windows.Forms.Button
    Friend WithEvents Button171 As System.Windows.Forms.Button
    Friend WithEvents Button172 As System.Windows.Forms.Button
    Friend WithEvents Button173 As System.Windows.Forms.Button
    Friend WithEvents Button174 As System.Windows.Forms.Button
    Friend WithEvents Button175 As System.Windows.Forms.Button
    Friend WithEvents Button176 As System.Windows.Forms.Button
    Friend WithEvents Button177 As System.Windows.Forms.Button
    Friend WithEvents Button178 As System.Windows.Forms.Button
    Friend WithEvents Button179 As System.Windows.Forms.Button
    Friend WithEvents Button180 As System.Windows.Forms.Button
    Friend WithEvents Button181 As System.Windows.Forms.Button
    Friend WithEvents Button182 As System.Windows.Forms.Button
    Friend WithEvents Button183 As System.Windows.Forms.Button
    Friend WithEvents Button184 As System.Windows.Forms.Button
    Friend WithEvents Button185 As System.Windows.Forms.Button
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Button187 As System.Windows.Forms.Button
    Friend WithEvents Button188 As System.Windows.Forms.Button
    Friend WithEvents Button189 As System.Windows.Forms.Button
    Friend WithEvents Button190 As System.Windows.Forms.Button
    Friend WithEvents Button191 As System.Windows.Forms.Button
    Friend WithEvents Button192 As System.Windows.Forms.Button
    Friend WithEvents Button193 As System.Windows.Forms.Button
    Friend WithEvents Button194 As System.Windows.Forms.Button
    Friend WithEvents Button195 As System.Windows.Forms.Button
    Friend WithEvents Button196 As System.Windows.Forms.Button
    Friend WithEvents Button197 As System.Windows.Forms.Button
    Friend WithEvents Button198 As System.Windows.Forms.Button
    Friend WithEvents Button199 As System.Windows.Forms.Button
    Friend WithEvents Button200 As System.Windows.Forms.Button
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents Button211 As System.Windows.Forms.Button

End Class
