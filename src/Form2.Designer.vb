<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.b9 = New System.Windows.Forms.Button()
        Me.b16 = New System.Windows.Forms.Button()
        Me.b4 = New System.Windows.Forms.Button()
        Me.b1 = New System.Windows.Forms.Button()
        Me.b36 = New System.Windows.Forms.Button()
        Me.b25 = New System.Windows.Forms.Button()
        Me.b35 = New System.Windows.Forms.Button()
        Me.b24 = New System.Windows.Forms.Button()
        Me.b8 = New System.Windows.Forms.Button()
        Me.b15 = New System.Windows.Forms.Button()
        Me.b3 = New System.Windows.Forms.Button()
        Me.b2 = New System.Windows.Forms.Button()
        Me.b34 = New System.Windows.Forms.Button()
        Me.b23 = New System.Windows.Forms.Button()
        Me.b7 = New System.Windows.Forms.Button()
        Me.b14 = New System.Windows.Forms.Button()
        Me.b6 = New System.Windows.Forms.Button()
        Me.b5 = New System.Windows.Forms.Button()
        Me.b33 = New System.Windows.Forms.Button()
        Me.b22 = New System.Windows.Forms.Button()
        Me.b12 = New System.Windows.Forms.Button()
        Me.b13 = New System.Windows.Forms.Button()
        Me.b11 = New System.Windows.Forms.Button()
        Me.b10 = New System.Windows.Forms.Button()
        Me.b32 = New System.Windows.Forms.Button()
        Me.b21 = New System.Windows.Forms.Button()
        Me.b19 = New System.Windows.Forms.Button()
        Me.b20 = New System.Windows.Forms.Button()
        Me.b18 = New System.Windows.Forms.Button()
        Me.b17 = New System.Windows.Forms.Button()
        Me.b31 = New System.Windows.Forms.Button()
        Me.b30 = New System.Windows.Forms.Button()
        Me.b28 = New System.Windows.Forms.Button()
        Me.b29 = New System.Windows.Forms.Button()
        Me.b27 = New System.Windows.Forms.Button()
        Me.b26 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'b9
        '
        Me.b9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b9.Location = New System.Drawing.Point(350, 12)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(85, 76)
        Me.b9.TabIndex = 7
        Me.b9.UseVisualStyleBackColor = True
        '
        'b16
        '
        Me.b16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b16.Location = New System.Drawing.Point(441, 12)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(85, 76)
        Me.b16.TabIndex = 6
        Me.b16.UseVisualStyleBackColor = True
        '
        'b4
        '
        Me.b4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b4.Location = New System.Drawing.Point(259, 12)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(85, 76)
        Me.b4.TabIndex = 5
        Me.b4.UseVisualStyleBackColor = True
        '
        'b1
        '
        Me.b1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b1.Location = New System.Drawing.Point(168, 12)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(85, 76)
        Me.b1.TabIndex = 4
        Me.b1.UseVisualStyleBackColor = True
        '
        'b36
        '
        Me.b36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b36.Location = New System.Drawing.Point(623, 12)
        Me.b36.Name = "b36"
        Me.b36.Size = New System.Drawing.Size(85, 76)
        Me.b36.TabIndex = 11
        Me.b36.UseVisualStyleBackColor = True
        '
        'b25
        '
        Me.b25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b25.Location = New System.Drawing.Point(532, 12)
        Me.b25.Name = "b25"
        Me.b25.Size = New System.Drawing.Size(85, 76)
        Me.b25.TabIndex = 10
        Me.b25.UseVisualStyleBackColor = True
        '
        'b35
        '
        Me.b35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b35.Location = New System.Drawing.Point(623, 94)
        Me.b35.Name = "b35"
        Me.b35.Size = New System.Drawing.Size(85, 76)
        Me.b35.TabIndex = 17
        Me.b35.UseVisualStyleBackColor = True
        '
        'b24
        '
        Me.b24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b24.Location = New System.Drawing.Point(532, 94)
        Me.b24.Name = "b24"
        Me.b24.Size = New System.Drawing.Size(85, 76)
        Me.b24.TabIndex = 16
        Me.b24.UseVisualStyleBackColor = True
        '
        'b8
        '
        Me.b8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b8.Location = New System.Drawing.Point(350, 94)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(85, 76)
        Me.b8.TabIndex = 15
        Me.b8.UseVisualStyleBackColor = True
        '
        'b15
        '
        Me.b15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b15.Location = New System.Drawing.Point(441, 94)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(85, 76)
        Me.b15.TabIndex = 14
        Me.b15.UseVisualStyleBackColor = True
        '
        'b3
        '
        Me.b3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b3.Location = New System.Drawing.Point(259, 94)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(85, 76)
        Me.b3.TabIndex = 13
        Me.b3.UseVisualStyleBackColor = True
        '
        'b2
        '
        Me.b2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b2.Location = New System.Drawing.Point(168, 94)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(85, 76)
        Me.b2.TabIndex = 12
        Me.b2.UseVisualStyleBackColor = True
        '
        'b34
        '
        Me.b34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b34.Location = New System.Drawing.Point(623, 176)
        Me.b34.Name = "b34"
        Me.b34.Size = New System.Drawing.Size(85, 76)
        Me.b34.TabIndex = 23
        Me.b34.UseVisualStyleBackColor = True
        '
        'b23
        '
        Me.b23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b23.Location = New System.Drawing.Point(532, 176)
        Me.b23.Name = "b23"
        Me.b23.Size = New System.Drawing.Size(85, 76)
        Me.b23.TabIndex = 22
        Me.b23.UseVisualStyleBackColor = True
        '
        'b7
        '
        Me.b7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b7.Location = New System.Drawing.Point(350, 176)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(85, 76)
        Me.b7.TabIndex = 21
        Me.b7.UseVisualStyleBackColor = True
        '
        'b14
        '
        Me.b14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b14.Location = New System.Drawing.Point(441, 176)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(85, 76)
        Me.b14.TabIndex = 20
        Me.b14.UseVisualStyleBackColor = True
        '
        'b6
        '
        Me.b6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b6.Location = New System.Drawing.Point(259, 176)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(85, 76)
        Me.b6.TabIndex = 19
        Me.b6.UseVisualStyleBackColor = True
        '
        'b5
        '
        Me.b5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b5.Location = New System.Drawing.Point(168, 176)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(85, 76)
        Me.b5.TabIndex = 18
        Me.b5.UseVisualStyleBackColor = True
        '
        'b33
        '
        Me.b33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b33.Location = New System.Drawing.Point(623, 258)
        Me.b33.Name = "b33"
        Me.b33.Size = New System.Drawing.Size(85, 76)
        Me.b33.TabIndex = 29
        Me.b33.UseVisualStyleBackColor = True
        '
        'b22
        '
        Me.b22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b22.Location = New System.Drawing.Point(532, 258)
        Me.b22.Name = "b22"
        Me.b22.Size = New System.Drawing.Size(85, 76)
        Me.b22.TabIndex = 28
        Me.b22.UseVisualStyleBackColor = True
        '
        'b12
        '
        Me.b12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b12.Location = New System.Drawing.Point(350, 258)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(85, 76)
        Me.b12.TabIndex = 27
        Me.b12.UseVisualStyleBackColor = True
        '
        'b13
        '
        Me.b13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b13.Location = New System.Drawing.Point(441, 258)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(85, 76)
        Me.b13.TabIndex = 26
        Me.b13.UseVisualStyleBackColor = True
        '
        'b11
        '
        Me.b11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b11.Location = New System.Drawing.Point(259, 258)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(85, 76)
        Me.b11.TabIndex = 25
        Me.b11.UseVisualStyleBackColor = True
        '
        'b10
        '
        Me.b10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b10.Location = New System.Drawing.Point(168, 258)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(85, 76)
        Me.b10.TabIndex = 24
        Me.b10.UseVisualStyleBackColor = True
        '
        'b32
        '
        Me.b32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b32.Location = New System.Drawing.Point(623, 340)
        Me.b32.Name = "b32"
        Me.b32.Size = New System.Drawing.Size(85, 76)
        Me.b32.TabIndex = 35
        Me.b32.UseVisualStyleBackColor = True
        '
        'b21
        '
        Me.b21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b21.Location = New System.Drawing.Point(532, 340)
        Me.b21.Name = "b21"
        Me.b21.Size = New System.Drawing.Size(85, 76)
        Me.b21.TabIndex = 34
        Me.b21.UseVisualStyleBackColor = True
        '
        'b19
        '
        Me.b19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b19.Location = New System.Drawing.Point(350, 340)
        Me.b19.Name = "b19"
        Me.b19.Size = New System.Drawing.Size(85, 76)
        Me.b19.TabIndex = 33
        Me.b19.UseVisualStyleBackColor = True
        '
        'b20
        '
        Me.b20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b20.Location = New System.Drawing.Point(441, 340)
        Me.b20.Name = "b20"
        Me.b20.Size = New System.Drawing.Size(85, 76)
        Me.b20.TabIndex = 32
        Me.b20.UseVisualStyleBackColor = True
        '
        'b18
        '
        Me.b18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b18.Location = New System.Drawing.Point(259, 340)
        Me.b18.Name = "b18"
        Me.b18.Size = New System.Drawing.Size(85, 76)
        Me.b18.TabIndex = 31
        Me.b18.UseVisualStyleBackColor = True
        '
        'b17
        '
        Me.b17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b17.Location = New System.Drawing.Point(168, 340)
        Me.b17.Name = "b17"
        Me.b17.Size = New System.Drawing.Size(85, 76)
        Me.b17.TabIndex = 30
        Me.b17.UseVisualStyleBackColor = True
        '
        'b31
        '
        Me.b31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b31.Location = New System.Drawing.Point(623, 422)
        Me.b31.Name = "b31"
        Me.b31.Size = New System.Drawing.Size(85, 76)
        Me.b31.TabIndex = 41
        Me.b31.UseVisualStyleBackColor = True
        '
        'b30
        '
        Me.b30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b30.Location = New System.Drawing.Point(532, 422)
        Me.b30.Name = "b30"
        Me.b30.Size = New System.Drawing.Size(85, 76)
        Me.b30.TabIndex = 40
        Me.b30.UseVisualStyleBackColor = True
        '
        'b28
        '
        Me.b28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b28.Location = New System.Drawing.Point(350, 422)
        Me.b28.Name = "b28"
        Me.b28.Size = New System.Drawing.Size(85, 76)
        Me.b28.TabIndex = 39
        Me.b28.UseVisualStyleBackColor = True
        '
        'b29
        '
        Me.b29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b29.Location = New System.Drawing.Point(441, 422)
        Me.b29.Name = "b29"
        Me.b29.Size = New System.Drawing.Size(85, 76)
        Me.b29.TabIndex = 38
        Me.b29.UseVisualStyleBackColor = True
        '
        'b27
        '
        Me.b27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b27.Location = New System.Drawing.Point(259, 422)
        Me.b27.Name = "b27"
        Me.b27.Size = New System.Drawing.Size(85, 76)
        Me.b27.TabIndex = 37
        Me.b27.UseVisualStyleBackColor = True
        '
        'b26
        '
        Me.b26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.b26.Location = New System.Drawing.Point(168, 422)
        Me.b26.Name = "b26"
        Me.b26.Size = New System.Drawing.Size(85, 76)
        Me.b26.TabIndex = 36
        Me.b26.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.ComboBox5)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.ComboBox11)
        Me.Panel1.Controls.Add(Me.ComboBox9)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Location = New System.Drawing.Point(139, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(610, 419)
        Me.Panel1.TabIndex = 42
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Oversættelse", "Lyd - Små bogstaver", "Lyd - Store bogstaver", "Lyd - Store og små bogstaver", "Lyd - Tal", "Uden lyd - Små bogstaver", "Uden lyd - Store bogstaver", "Uden lyd - Store og små bogstaver", "Uden lyd - Tal"})
        Me.ComboBox3.Location = New System.Drawing.Point(211, 112)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(195, 32)
        Me.ComboBox3.TabIndex = 43
        Me.ComboBox3.Text = "TILSTAND"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Bamsetema", "Juletema"})
        Me.ComboBox1.Location = New System.Drawing.Point(211, 150)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(195, 32)
        Me.ComboBox1.TabIndex = 42
        Me.ComboBox1.Text = "Tema"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DarkOrange
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Button14.Location = New System.Drawing.Point(484, 331)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(116, 73)
        Me.Button14.TabIndex = 41
        Me.Button14.Text = "START"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"1 spiller", "2 spillere", "3 spillere", "4 spillere"})
        Me.ComboBox11.Location = New System.Drawing.Point(211, 36)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(195, 32)
        Me.ComboBox11.TabIndex = 40
        Me.ComboBox11.Text = "Antal spillere"
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Let", "mellem", "svær", "Er du bims?"})
        Me.ComboBox9.Location = New System.Drawing.Point(211, 188)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(195, 32)
        Me.ComboBox9.TabIndex = 39
        Me.ComboBox9.Text = "Sværhedsgrad"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Små bogstaver", "Store bogstaver", "Små og store bogstaver"})
        Me.ComboBox2.Location = New System.Drawing.Point(211, 226)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(195, 32)
        Me.ComboBox2.TabIndex = 38
        Me.ComboBox2.Text = "TILSTAND"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(765, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(107, 75)
        Me.Panel2.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Klokken"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(12, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(107, 75)
        Me.Panel3.TabIndex = 44
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label2"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(12, 93)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(107, 75)
        Me.Panel4.TabIndex = 44
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Label3"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Location = New System.Drawing.Point(12, 175)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(107, 75)
        Me.Panel5.TabIndex = 44
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Label4"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Location = New System.Drawing.Point(12, 256)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(107, 75)
        Me.Panel6.TabIndex = 44
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Label5"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Dansk", "Tysk", "Engelsk"})
        Me.ComboBox4.Location = New System.Drawing.Point(211, 74)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(195, 32)
        Me.ComboBox4.TabIndex = 44
        Me.ComboBox4.Text = "SPROG"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkOrange
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(302, 331)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 73)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "INDLÆS"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Lyd - Små bogstaver", "Lyd - Store bogstaver", "Lyd - Store og små bogstaver", "Lyd - Tal", "Uden lyd - Små bogstaver", "Uden lyd - Store bogstaver", "Uden lyd - Store og små bogstaver", "Uden lyd - Tal"})
        Me.ComboBox5.Location = New System.Drawing.Point(211, 264)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(195, 32)
        Me.ComboBox5.TabIndex = 46
        Me.ComboBox5.Text = "Nedtælling"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkOrange
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(180, 331)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 73)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "DOWNLOAD"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 512)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.b31)
        Me.Controls.Add(Me.b30)
        Me.Controls.Add(Me.b28)
        Me.Controls.Add(Me.b29)
        Me.Controls.Add(Me.b27)
        Me.Controls.Add(Me.b26)
        Me.Controls.Add(Me.b32)
        Me.Controls.Add(Me.b21)
        Me.Controls.Add(Me.b19)
        Me.Controls.Add(Me.b20)
        Me.Controls.Add(Me.b18)
        Me.Controls.Add(Me.b17)
        Me.Controls.Add(Me.b33)
        Me.Controls.Add(Me.b22)
        Me.Controls.Add(Me.b12)
        Me.Controls.Add(Me.b13)
        Me.Controls.Add(Me.b11)
        Me.Controls.Add(Me.b10)
        Me.Controls.Add(Me.b34)
        Me.Controls.Add(Me.b23)
        Me.Controls.Add(Me.b7)
        Me.Controls.Add(Me.b14)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b35)
        Me.Controls.Add(Me.b24)
        Me.Controls.Add(Me.b8)
        Me.Controls.Add(Me.b15)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b36)
        Me.Controls.Add(Me.b25)
        Me.Controls.Add(Me.b9)
        Me.Controls.Add(Me.b16)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b1)
        Me.DoubleBuffered = True
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alfabetmesteren"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents b9 As System.Windows.Forms.Button
    Friend WithEvents b16 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents b36 As System.Windows.Forms.Button
    Friend WithEvents b25 As System.Windows.Forms.Button
    Friend WithEvents b35 As System.Windows.Forms.Button
    Friend WithEvents b24 As System.Windows.Forms.Button
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents b15 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b34 As System.Windows.Forms.Button
    Friend WithEvents b23 As System.Windows.Forms.Button
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents b14 As System.Windows.Forms.Button
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b33 As System.Windows.Forms.Button
    Friend WithEvents b22 As System.Windows.Forms.Button
    Friend WithEvents b12 As System.Windows.Forms.Button
    Friend WithEvents b13 As System.Windows.Forms.Button
    Friend WithEvents b11 As System.Windows.Forms.Button
    Friend WithEvents b10 As System.Windows.Forms.Button
    Friend WithEvents b32 As System.Windows.Forms.Button
    Friend WithEvents b21 As System.Windows.Forms.Button
    Friend WithEvents b19 As System.Windows.Forms.Button
    Friend WithEvents b20 As System.Windows.Forms.Button
    Friend WithEvents b18 As System.Windows.Forms.Button
    Friend WithEvents b17 As System.Windows.Forms.Button
    Friend WithEvents b31 As System.Windows.Forms.Button
    Friend WithEvents b30 As System.Windows.Forms.Button
    Friend WithEvents b28 As System.Windows.Forms.Button
    Friend WithEvents b29 As System.Windows.Forms.Button
    Friend WithEvents b27 As System.Windows.Forms.Button
    Friend WithEvents b26 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
