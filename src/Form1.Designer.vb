Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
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
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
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
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button1.Location = New System.Drawing.Point(8, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 16)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Y="
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button2.Location = New System.Drawing.Point(64, 96)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 16)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Window"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button3.Location = New System.Drawing.Point(128, 96)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 16)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Zoom"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button4.Location = New System.Drawing.Point(192, 96)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 16)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Trace"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button5.Location = New System.Drawing.Point(256, 96)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 16)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Graph"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(128, Byte))
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button6.Location = New System.Drawing.Point(8, 152)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 16)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "2nd"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(192, Byte))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button7.Location = New System.Drawing.Point(8, 176)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 16)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Alpha"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(8, 200)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 16)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Math"
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button9.Location = New System.Drawing.Point(8, 224)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 16)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "X-1"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button10.Location = New System.Drawing.Point(8, 248)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 16)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "X2"
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button11.Location = New System.Drawing.Point(8, 272)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 16)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "LOG"
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button12.Location = New System.Drawing.Point(8, 296)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 16)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "LN"
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button13.Location = New System.Drawing.Point(8, 320)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 16)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "STO->"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Button14.Location = New System.Drawing.Point(8, 344)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 16)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "ON"
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(64, 152)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(48, 16)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "MODE"
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button16.Location = New System.Drawing.Point(64, 176)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(48, 16)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "X,T,O,n"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button17.Location = New System.Drawing.Point(64, 200)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(48, 16)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "APPS"
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button18.Location = New System.Drawing.Point(64, 224)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(48, 16)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "SIN"
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button19.Location = New System.Drawing.Point(64, 248)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(48, 16)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = ","
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button20.Location = New System.Drawing.Point(64, 272)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(48, 16)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "7"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button21.Location = New System.Drawing.Point(64, 296)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(48, 16)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "4"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(64, 320)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(48, 16)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "1"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(64, 344)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(48, 16)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "0"
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button24.Location = New System.Drawing.Point(128, 152)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(48, 16)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "DEL"
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button25.Location = New System.Drawing.Point(128, 176)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(48, 16)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "STAT"
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button26.Location = New System.Drawing.Point(128, 200)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(48, 16)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "PRGM"
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button27.Location = New System.Drawing.Point(128, 224)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(48, 16)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "COS"
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button28.Location = New System.Drawing.Point(128, 248)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(48, 16)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "("
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(128, 272)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(48, 16)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "8"
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(128, 296)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(48, 16)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = "5"
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(128, 320)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(48, 16)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "2"
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(128, 344)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(48, 16)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "."
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button33.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button33.Location = New System.Drawing.Point(216, 144)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(40, 24)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = "<"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Button34.Location = New System.Drawing.Point(256, 120)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(40, 24)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = "/\"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button35.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Button35.Location = New System.Drawing.Point(256, 168)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(40, 24)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = "\/"
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button36.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button36.Location = New System.Drawing.Point(296, 144)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(40, 24)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = ">"
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button37.Location = New System.Drawing.Point(192, 200)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(48, 16)
        Me.Button37.TabIndex = 36
        Me.Button37.Text = "VARS"
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button38.Location = New System.Drawing.Point(192, 224)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(48, 16)
        Me.Button38.TabIndex = 37
        Me.Button38.Text = "TAN"
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button39.Location = New System.Drawing.Point(192, 248)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(48, 16)
        Me.Button39.TabIndex = 38
        Me.Button39.Text = ")"
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(192, 272)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(48, 16)
        Me.Button40.TabIndex = 39
        Me.Button40.Text = "9"
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(192, 296)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(48, 16)
        Me.Button41.TabIndex = 40
        Me.Button41.Text = "6"
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(192, 320)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(48, 16)
        Me.Button42.TabIndex = 41
        Me.Button42.Text = "3"
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Button43.Location = New System.Drawing.Point(192, 344)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(48, 16)
        Me.Button43.TabIndex = 42
        Me.Button43.Text = "(-)"
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button44.Location = New System.Drawing.Point(256, 200)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(48, 16)
        Me.Button44.TabIndex = 43
        Me.Button44.Text = "CLEAR"
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button45.Location = New System.Drawing.Point(256, 224)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(48, 16)
        Me.Button45.TabIndex = 44
        Me.Button45.Text = "/\"
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button46.Location = New System.Drawing.Point(256, 248)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(48, 16)
        Me.Button46.TabIndex = 45
        Me.Button46.Text = "/"
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button47.Location = New System.Drawing.Point(256, 272)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(48, 16)
        Me.Button47.TabIndex = 46
        Me.Button47.Text = "*"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button48.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button48.Location = New System.Drawing.Point(256, 296)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(48, 16)
        Me.Button48.TabIndex = 47
        Me.Button48.Text = "-"
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button49.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button49.Location = New System.Drawing.Point(256, 320)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(48, 16)
        Me.Button49.TabIndex = 48
        Me.Button49.Text = "+"
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button50.Location = New System.Drawing.Point(256, 344)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(48, 16)
        Me.Button50.TabIndex = 49
        Me.Button50.Text = "ENTER"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(255, Byte), CType(128, Byte))
        Me.Label1.Font = New System.Drawing.Font("TI-83p Mini Sans", 23.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 72)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "TI-83 Plus"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem5})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem4})
        Me.MenuItem1.Text = "&File"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "&Quit"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "&Clear LCD"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "&Start Over"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        Me.MenuItem5.Text = "&Help"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "&Help"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "&About"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.Label2.Location = New System.Drawing.Point(24, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 24)
        Me.Label2.TabIndex = 51
        Me.Label2.Visible = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(360, 377)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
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
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "TI-83 Plus Getkey Command Helper    By Sam Porter"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
