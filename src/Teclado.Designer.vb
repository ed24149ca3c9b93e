<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teclado
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnBarra = New System.Windows.Forms.Button()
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
        Me.btnEnter = New System.Windows.Forms.Button()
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
        Me.btnBackspace = New System.Windows.Forms.Button()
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
        Me.btnEscape = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TxtDato = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PnTecNum = New System.Windows.Forms.Panel()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.PnTecLet = New System.Windows.Forms.Panel()
        Me.PnTecOpc1 = New System.Windows.Forms.Panel()
        Me.tmrCol = New System.Windows.Forms.Timer(Me.components)
        Me.PnTecNum.SuspendLayout()
        Me.PnTecLet.SuspendLayout()
        Me.PnTecOpc1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBarra
        '
        Me.btnBarra.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarra.Location = New System.Drawing.Point(3, 290)
        Me.btnBarra.Name = "btnBarra"
        Me.btnBarra.Size = New System.Drawing.Size(791, 45)
        Me.btnBarra.TabIndex = 113
        Me.btnBarra.Text = "SPACE"
        Me.btnBarra.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(489, 168)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(53, 53)
        Me.Button45.TabIndex = 110
        Me.Button45.Text = "-"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(435, 168)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(53, 53)
        Me.Button46.TabIndex = 109
        Me.Button46.Text = "."
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(381, 168)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(53, 53)
        Me.Button47.TabIndex = 108
        Me.Button47.Text = ","
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.Location = New System.Drawing.Point(327, 168)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(53, 53)
        Me.Button48.TabIndex = 107
        Me.Button48.Text = "M"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(273, 168)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(53, 53)
        Me.Button49.TabIndex = 106
        Me.Button49.Text = "N"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(219, 168)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(53, 53)
        Me.Button50.TabIndex = 105
        Me.Button50.Text = "B"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(165, 168)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(53, 53)
        Me.Button51.TabIndex = 104
        Me.Button51.Text = "V"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(111, 168)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(53, 53)
        Me.Button52.TabIndex = 103
        Me.Button52.Text = "C"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(57, 168)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(53, 53)
        Me.Button53.TabIndex = 102
        Me.Button53.Text = "X"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(3, 168)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(53, 53)
        Me.Button54.TabIndex = 101
        Me.Button54.Text = "Z"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'btnEnter
        '
        Me.btnEnter.BackColor = System.Drawing.Color.Lime
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.Location = New System.Drawing.Point(3, 113)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(70, 109)
        Me.btnEnter.TabIndex = 100
        Me.btnEnter.Text = "ENTER"
        Me.btnEnter.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(489, 112)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(53, 53)
        Me.Button33.TabIndex = 96
        Me.Button33.Text = "Ñ"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(435, 112)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(53, 53)
        Me.Button34.TabIndex = 95
        Me.Button34.Text = "L"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(381, 112)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(53, 53)
        Me.Button35.TabIndex = 94
        Me.Button35.Text = "K"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(327, 112)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(53, 53)
        Me.Button36.TabIndex = 93
        Me.Button36.Text = "J"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(273, 112)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(53, 53)
        Me.Button37.TabIndex = 92
        Me.Button37.Text = "H"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(219, 112)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(53, 53)
        Me.Button38.TabIndex = 91
        Me.Button38.Text = "G"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(165, 112)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(53, 53)
        Me.Button39.TabIndex = 90
        Me.Button39.Text = "F"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(111, 112)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(53, 53)
        Me.Button40.TabIndex = 89
        Me.Button40.Text = "D"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(57, 112)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(53, 53)
        Me.Button41.TabIndex = 88
        Me.Button41.Text = "S"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(3, 113)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(53, 53)
        Me.Button42.TabIndex = 87
        Me.Button42.Text = "A"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'btnBackspace
        '
        Me.btnBackspace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackspace.Location = New System.Drawing.Point(3, 58)
        Me.btnBackspace.Name = "btnBackspace"
        Me.btnBackspace.Size = New System.Drawing.Size(70, 53)
        Me.btnBackspace.TabIndex = 86
        Me.btnBackspace.TabStop = False
        Me.btnBackspace.Text = "BACK SPACE"
        Me.btnBackspace.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(489, 58)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(53, 53)
        Me.Button19.TabIndex = 82
        Me.Button19.Text = "P"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(435, 58)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(53, 53)
        Me.Button20.TabIndex = 81
        Me.Button20.Text = "O"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(381, 58)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(53, 53)
        Me.Button21.TabIndex = 80
        Me.Button21.Text = "I"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(327, 58)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(53, 53)
        Me.Button22.TabIndex = 79
        Me.Button22.Text = "U"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(273, 58)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(53, 53)
        Me.Button23.TabIndex = 78
        Me.Button23.Text = "Y"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(219, 58)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(53, 53)
        Me.Button24.TabIndex = 77
        Me.Button24.Text = "T"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(165, 58)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(53, 53)
        Me.Button25.TabIndex = 76
        Me.Button25.Text = "R"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(111, 58)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(53, 53)
        Me.Button26.TabIndex = 75
        Me.Button26.Text = "E"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(57, 58)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(53, 53)
        Me.Button27.TabIndex = 74
        Me.Button27.Text = "W"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(3, 58)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(53, 53)
        Me.Button28.TabIndex = 73
        Me.Button28.Text = "Q"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'btnEscape
        '
        Me.btnEscape.BackColor = System.Drawing.Color.Red
        Me.btnEscape.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEscape.Location = New System.Drawing.Point(3, 3)
        Me.btnEscape.Name = "btnEscape"
        Me.btnEscape.Size = New System.Drawing.Size(70, 53)
        Me.btnEscape.TabIndex = 72
        Me.btnEscape.Text = "ESC"
        Me.btnEscape.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(489, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(53, 53)
        Me.Button10.TabIndex = 68
        Me.Button10.Text = "="
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(435, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(53, 53)
        Me.Button9.TabIndex = 67
        Me.Button9.Text = ")"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(381, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(53, 53)
        Me.Button8.TabIndex = 66
        Me.Button8.Text = "("
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(327, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(53, 53)
        Me.Button7.TabIndex = 65
        Me.Button7.Text = "/"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(273, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(53, 53)
        Me.Button6.TabIndex = 64
        Me.Button6.Text = "&&"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(219, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(53, 53)
        Me.Button5.TabIndex = 63
        Me.Button5.Text = "%"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(165, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(53, 53)
        Me.Button4.TabIndex = 62
        Me.Button4.Text = "$"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(111, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(53, 53)
        Me.Button3.TabIndex = 61
        Me.Button3.Text = "#"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(57, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(53, 53)
        Me.Button2.TabIndex = 60
        Me.Button2.Text = "-"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TxtDato
        '
        Me.TxtDato.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDato.Location = New System.Drawing.Point(3, 9)
        Me.TxtDato.Name = "TxtDato"
        Me.TxtDato.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtDato.Size = New System.Drawing.Size(791, 44)
        Me.TxtDato.TabIndex = 59
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 53)
        Me.Button1.TabIndex = 58
        Me.Button1.Text = "@"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PnTecNum
        '
        Me.PnTecNum.Controls.Add(Me.Button43)
        Me.PnTecNum.Controls.Add(Me.Button44)
        Me.PnTecNum.Controls.Add(Me.Button30)
        Me.PnTecNum.Controls.Add(Me.Button31)
        Me.PnTecNum.Controls.Add(Me.Button32)
        Me.PnTecNum.Controls.Add(Me.Button16)
        Me.PnTecNum.Controls.Add(Me.Button17)
        Me.PnTecNum.Controls.Add(Me.Button18)
        Me.PnTecNum.Controls.Add(Me.Button13)
        Me.PnTecNum.Controls.Add(Me.Button12)
        Me.PnTecNum.Controls.Add(Me.Button11)
        Me.PnTecNum.Location = New System.Drawing.Point(551, 62)
        Me.PnTecNum.Name = "PnTecNum"
        Me.PnTecNum.Size = New System.Drawing.Size(164, 221)
        Me.PnTecNum.TabIndex = 114
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(111, 168)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(53, 53)
        Me.Button43.TabIndex = 123
        Me.Button43.Text = "."
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(3, 168)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(107, 53)
        Me.Button44.TabIndex = 122
        Me.Button44.Text = "0"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(111, 112)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(53, 53)
        Me.Button30.TabIndex = 121
        Me.Button30.Text = "3"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(57, 112)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(53, 53)
        Me.Button31.TabIndex = 120
        Me.Button31.Text = "2"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(3, 112)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(53, 53)
        Me.Button32.TabIndex = 119
        Me.Button32.Text = "1"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(111, 58)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(53, 53)
        Me.Button16.TabIndex = 118
        Me.Button16.Text = "6"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(57, 58)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(53, 53)
        Me.Button17.TabIndex = 117
        Me.Button17.Text = "5"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(3, 58)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(53, 53)
        Me.Button18.TabIndex = 116
        Me.Button18.Text = "4"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(111, 3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(53, 53)
        Me.Button13.TabIndex = 115
        Me.Button13.Text = "9"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(57, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(53, 53)
        Me.Button12.TabIndex = 114
        Me.Button12.Text = "8"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(3, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(53, 53)
        Me.Button11.TabIndex = 113
        Me.Button11.Text = "7"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'PnTecLet
        '
        Me.PnTecLet.Controls.Add(Me.Button1)
        Me.PnTecLet.Controls.Add(Me.Button2)
        Me.PnTecLet.Controls.Add(Me.Button3)
        Me.PnTecLet.Controls.Add(Me.Button45)
        Me.PnTecLet.Controls.Add(Me.Button4)
        Me.PnTecLet.Controls.Add(Me.Button46)
        Me.PnTecLet.Controls.Add(Me.Button5)
        Me.PnTecLet.Controls.Add(Me.Button47)
        Me.PnTecLet.Controls.Add(Me.Button6)
        Me.PnTecLet.Controls.Add(Me.Button48)
        Me.PnTecLet.Controls.Add(Me.Button7)
        Me.PnTecLet.Controls.Add(Me.Button49)
        Me.PnTecLet.Controls.Add(Me.Button8)
        Me.PnTecLet.Controls.Add(Me.Button50)
        Me.PnTecLet.Controls.Add(Me.Button9)
        Me.PnTecLet.Controls.Add(Me.Button51)
        Me.PnTecLet.Controls.Add(Me.Button10)
        Me.PnTecLet.Controls.Add(Me.Button52)
        Me.PnTecLet.Controls.Add(Me.Button28)
        Me.PnTecLet.Controls.Add(Me.Button53)
        Me.PnTecLet.Controls.Add(Me.Button27)
        Me.PnTecLet.Controls.Add(Me.Button54)
        Me.PnTecLet.Controls.Add(Me.Button26)
        Me.PnTecLet.Controls.Add(Me.Button25)
        Me.PnTecLet.Controls.Add(Me.Button33)
        Me.PnTecLet.Controls.Add(Me.Button24)
        Me.PnTecLet.Controls.Add(Me.Button34)
        Me.PnTecLet.Controls.Add(Me.Button23)
        Me.PnTecLet.Controls.Add(Me.Button35)
        Me.PnTecLet.Controls.Add(Me.Button22)
        Me.PnTecLet.Controls.Add(Me.Button36)
        Me.PnTecLet.Controls.Add(Me.Button21)
        Me.PnTecLet.Controls.Add(Me.Button37)
        Me.PnTecLet.Controls.Add(Me.Button20)
        Me.PnTecLet.Controls.Add(Me.Button38)
        Me.PnTecLet.Controls.Add(Me.Button19)
        Me.PnTecLet.Controls.Add(Me.Button39)
        Me.PnTecLet.Controls.Add(Me.Button42)
        Me.PnTecLet.Controls.Add(Me.Button40)
        Me.PnTecLet.Controls.Add(Me.Button41)
        Me.PnTecLet.Location = New System.Drawing.Point(3, 62)
        Me.PnTecLet.Name = "PnTecLet"
        Me.PnTecLet.Size = New System.Drawing.Size(547, 222)
        Me.PnTecLet.TabIndex = 115
        '
        'PnTecOpc1
        '
        Me.PnTecOpc1.Controls.Add(Me.btnEscape)
        Me.PnTecOpc1.Controls.Add(Me.btnBackspace)
        Me.PnTecOpc1.Controls.Add(Me.btnEnter)
        Me.PnTecOpc1.Location = New System.Drawing.Point(718, 62)
        Me.PnTecOpc1.Name = "PnTecOpc1"
        Me.PnTecOpc1.Size = New System.Drawing.Size(76, 221)
        Me.PnTecOpc1.TabIndex = 116
        '
        'tmrCol
        '
        Me.tmrCol.Interval = 200
        '
        'Teclado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PnTecOpc1)
        Me.Controls.Add(Me.PnTecLet)
        Me.Controls.Add(Me.PnTecNum)
        Me.Controls.Add(Me.btnBarra)
        Me.Controls.Add(Me.TxtDato)
        Me.Name = "Teclado"
        Me.Size = New System.Drawing.Size(800, 338)
        Me.PnTecNum.ResumeLayout(False)
        Me.PnTecLet.ResumeLayout(False)
        Me.PnTecOpc1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnBarra As System.Windows.Forms.Button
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
    Friend WithEvents btnEnter As System.Windows.Forms.Button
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
    Friend WithEvents btnBackspace As System.Windows.Forms.Button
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
    Friend WithEvents btnEscape As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TxtDato As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PnTecNum As System.Windows.Forms.Panel
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents PnTecLet As System.Windows.Forms.Panel
    Friend WithEvents PnTecOpc1 As System.Windows.Forms.Panel
    Friend WithEvents tmrCol As System.Windows.Forms.Timer

End Class
