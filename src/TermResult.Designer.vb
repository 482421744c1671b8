Partial Public Class TermResult
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents labResult As System.Windows.Forms.Label
    Friend WithEvents r1 As System.Windows.Forms.Label
    Friend WithEvents r2 As System.Windows.Forms.Label
    Friend WithEvents r3 As System.Windows.Forms.Label
    Friend WithEvents r4 As System.Windows.Forms.Label
    Friend WithEvents wn1 As System.Windows.Forms.Label
    Friend WithEvents pl1 As System.Windows.Forms.Label
    Friend WithEvents sh1 As System.Windows.Forms.Label
    Friend WithEvents sh2 As System.Windows.Forms.Label
    Friend WithEvents pl2 As System.Windows.Forms.Label
    Friend WithEvents wn2 As System.Windows.Forms.Label
    Friend WithEvents pl3 As System.Windows.Forms.Label
    Friend WithEvents wn3 As System.Windows.Forms.Label
    Friend WithEvents p1 As System.Windows.Forms.Label
    Friend WithEvents p2 As System.Windows.Forms.Label
    Friend WithEvents p4 As System.Windows.Forms.Label
    Friend WithEvents p3 As System.Windows.Forms.Label
    Friend WithEvents ex1 As System.Windows.Forms.Label
    Friend WithEvents ex2 As System.Windows.Forms.Label
    Friend WithEvents ex4 As System.Windows.Forms.Label
    Friend WithEvents ex3 As System.Windows.Forms.Label
    Friend WithEvents sh3 As System.Windows.Forms.Label
    Friend WithEvents sh4 As System.Windows.Forms.Label
    Friend WithEvents pl4 As System.Windows.Forms.Label
    Friend WithEvents wn4 As System.Windows.Forms.Label
    Friend WithEvents ex7 As System.Windows.Forms.Label
    Friend WithEvents ex8 As System.Windows.Forms.Label
    Friend WithEvents ex6 As System.Windows.Forms.Label
    Friend WithEvents ex5 As System.Windows.Forms.Label
    Friend WithEvents ex9 As System.Windows.Forms.Label
    Friend WithEvents p5 As System.Windows.Forms.Label
    Friend WithEvents sh5 As System.Windows.Forms.Label
    Friend WithEvents pl5 As System.Windows.Forms.Label
    Friend WithEvents wn5 As System.Windows.Forms.Label
    Friend WithEvents r5 As System.Windows.Forms.Label
    Friend WithEvents ex14 As System.Windows.Forms.Label
    Friend WithEvents ex12 As System.Windows.Forms.Label
    Friend WithEvents ex13 As System.Windows.Forms.Label
    Friend WithEvents ex11 As System.Windows.Forms.Label
    Friend WithEvents ex10 As System.Windows.Forms.Label
    Friend WithEvents ex18 As System.Windows.Forms.Label
    Friend WithEvents ex16 As System.Windows.Forms.Label
    Friend WithEvents ex17 As System.Windows.Forms.Label
    Friend WithEvents ex15 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.labResult = New System.Windows.Forms.Label
        Me.r1 = New System.Windows.Forms.Label
        Me.r2 = New System.Windows.Forms.Label
        Me.ex1 = New System.Windows.Forms.Label
        Me.r3 = New System.Windows.Forms.Label
        Me.ex2 = New System.Windows.Forms.Label
        Me.r4 = New System.Windows.Forms.Label
        Me.ex4 = New System.Windows.Forms.Label
        Me.wn1 = New System.Windows.Forms.Label
        Me.ex3 = New System.Windows.Forms.Label
        Me.pl1 = New System.Windows.Forms.Label
        Me.sh1 = New System.Windows.Forms.Label
        Me.sh2 = New System.Windows.Forms.Label
        Me.pl2 = New System.Windows.Forms.Label
        Me.wn2 = New System.Windows.Forms.Label
        Me.sh3 = New System.Windows.Forms.Label
        Me.pl3 = New System.Windows.Forms.Label
        Me.wn3 = New System.Windows.Forms.Label
        Me.sh4 = New System.Windows.Forms.Label
        Me.pl4 = New System.Windows.Forms.Label
        Me.wn4 = New System.Windows.Forms.Label
        Me.ex7 = New System.Windows.Forms.Label
        Me.ex8 = New System.Windows.Forms.Label
        Me.ex6 = New System.Windows.Forms.Label
        Me.ex5 = New System.Windows.Forms.Label
        Me.ex9 = New System.Windows.Forms.Label
        Me.p1 = New System.Windows.Forms.Label
        Me.p2 = New System.Windows.Forms.Label
        Me.p4 = New System.Windows.Forms.Label
        Me.p3 = New System.Windows.Forms.Label
        Me.p5 = New System.Windows.Forms.Label
        Me.sh5 = New System.Windows.Forms.Label
        Me.pl5 = New System.Windows.Forms.Label
        Me.wn5 = New System.Windows.Forms.Label
        Me.r5 = New System.Windows.Forms.Label
        Me.ex14 = New System.Windows.Forms.Label
        Me.ex12 = New System.Windows.Forms.Label
        Me.ex13 = New System.Windows.Forms.Label
        Me.ex11 = New System.Windows.Forms.Label
        Me.ex10 = New System.Windows.Forms.Label
        Me.ex18 = New System.Windows.Forms.Label
        Me.ex16 = New System.Windows.Forms.Label
        Me.ex17 = New System.Windows.Forms.Label
        Me.ex15 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'labResult
        '
        Me.labResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.labResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labResult.Location = New System.Drawing.Point(4, 4)
        Me.labResult.Name = "labResult"
        Me.labResult.Size = New System.Drawing.Size(375, 24)
        Me.labResult.TabIndex = 0
        Me.labResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'r1
        '
        Me.r1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.r1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1.Location = New System.Drawing.Point(26, 32)
        Me.r1.Name = "r1"
        Me.r1.Size = New System.Drawing.Size(203, 24)
        Me.r1.TabIndex = 1
        Me.r1.Tag = "1"
        Me.r1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'r2
        '
        Me.r2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.r2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2.Location = New System.Drawing.Point(26, 60)
        Me.r2.Name = "r2"
        Me.r2.Size = New System.Drawing.Size(203, 24)
        Me.r2.TabIndex = 3
        Me.r2.Tag = "2"
        Me.r2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex1
        '
        Me.ex1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex1.Location = New System.Drawing.Point(4, 173)
        Me.ex1.Name = "ex1"
        Me.ex1.Size = New System.Drawing.Size(187, 24)
        Me.ex1.TabIndex = 2
        Me.ex1.Tag = "1"
        Me.ex1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'r3
        '
        Me.r3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.r3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r3.Location = New System.Drawing.Point(26, 88)
        Me.r3.Name = "r3"
        Me.r3.Size = New System.Drawing.Size(203, 24)
        Me.r3.TabIndex = 5
        Me.r3.Tag = "3"
        Me.r3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex2
        '
        Me.ex2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex2.Location = New System.Drawing.Point(4, 201)
        Me.ex2.Name = "ex2"
        Me.ex2.Size = New System.Drawing.Size(187, 24)
        Me.ex2.TabIndex = 4
        Me.ex2.Tag = "2"
        Me.ex2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'r4
        '
        Me.r4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.r4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r4.Location = New System.Drawing.Point(26, 116)
        Me.r4.Name = "r4"
        Me.r4.Size = New System.Drawing.Size(203, 24)
        Me.r4.TabIndex = 7
        Me.r4.Tag = "4"
        Me.r4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex4
        '
        Me.ex4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex4.Location = New System.Drawing.Point(4, 257)
        Me.ex4.Name = "ex4"
        Me.ex4.Size = New System.Drawing.Size(187, 24)
        Me.ex4.TabIndex = 6
        Me.ex4.Tag = "4"
        Me.ex4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'wn1
        '
        Me.wn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.wn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wn1.Location = New System.Drawing.Point(231, 32)
        Me.wn1.Name = "wn1"
        Me.wn1.Size = New System.Drawing.Size(48, 24)
        Me.wn1.TabIndex = 9
        Me.wn1.Tag = "1"
        Me.wn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ex3
        '
        Me.ex3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex3.Location = New System.Drawing.Point(4, 229)
        Me.ex3.Name = "ex3"
        Me.ex3.Size = New System.Drawing.Size(187, 24)
        Me.ex3.TabIndex = 8
        Me.ex3.Tag = "3"
        Me.ex3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pl1
        '
        Me.pl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.pl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl1.Location = New System.Drawing.Point(281, 32)
        Me.pl1.Name = "pl1"
        Me.pl1.Size = New System.Drawing.Size(48, 24)
        Me.pl1.TabIndex = 10
        Me.pl1.Tag = "1"
        Me.pl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sh1
        '
        Me.sh1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.sh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sh1.Location = New System.Drawing.Point(331, 32)
        Me.sh1.Name = "sh1"
        Me.sh1.Size = New System.Drawing.Size(48, 24)
        Me.sh1.TabIndex = 11
        Me.sh1.Tag = "1"
        Me.sh1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sh2
        '
        Me.sh2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.sh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sh2.Location = New System.Drawing.Point(331, 60)
        Me.sh2.Name = "sh2"
        Me.sh2.Size = New System.Drawing.Size(48, 24)
        Me.sh2.TabIndex = 14
        Me.sh2.Tag = "2"
        Me.sh2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pl2
        '
        Me.pl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.pl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl2.Location = New System.Drawing.Point(281, 60)
        Me.pl2.Name = "pl2"
        Me.pl2.Size = New System.Drawing.Size(48, 24)
        Me.pl2.TabIndex = 13
        Me.pl2.Tag = "2"
        Me.pl2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'wn2
        '
        Me.wn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.wn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wn2.Location = New System.Drawing.Point(231, 60)
        Me.wn2.Name = "wn2"
        Me.wn2.Size = New System.Drawing.Size(48, 24)
        Me.wn2.TabIndex = 12
        Me.wn2.Tag = "2"
        Me.wn2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sh3
        '
        Me.sh3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.sh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sh3.Location = New System.Drawing.Point(331, 88)
        Me.sh3.Name = "sh3"
        Me.sh3.Size = New System.Drawing.Size(48, 24)
        Me.sh3.TabIndex = 17
        Me.sh3.Tag = "3"
        Me.sh3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pl3
        '
        Me.pl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.pl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl3.Location = New System.Drawing.Point(281, 88)
        Me.pl3.Name = "pl3"
        Me.pl3.Size = New System.Drawing.Size(48, 24)
        Me.pl3.TabIndex = 16
        Me.pl3.Tag = "3"
        Me.pl3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'wn3
        '
        Me.wn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.wn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wn3.Location = New System.Drawing.Point(231, 88)
        Me.wn3.Name = "wn3"
        Me.wn3.Size = New System.Drawing.Size(48, 24)
        Me.wn3.TabIndex = 15
        Me.wn3.Tag = "3"
        Me.wn3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sh4
        '
        Me.sh4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.sh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sh4.Location = New System.Drawing.Point(331, 116)
        Me.sh4.Name = "sh4"
        Me.sh4.Size = New System.Drawing.Size(48, 24)
        Me.sh4.TabIndex = 20
        Me.sh4.Tag = "4"
        Me.sh4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pl4
        '
        Me.pl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.pl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl4.Location = New System.Drawing.Point(281, 116)
        Me.pl4.Name = "pl4"
        Me.pl4.Size = New System.Drawing.Size(48, 24)
        Me.pl4.TabIndex = 19
        Me.pl4.Tag = "4"
        Me.pl4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'wn4
        '
        Me.wn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.wn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wn4.Location = New System.Drawing.Point(231, 116)
        Me.wn4.Name = "wn4"
        Me.wn4.Size = New System.Drawing.Size(48, 24)
        Me.wn4.TabIndex = 18
        Me.wn4.Tag = "4"
        Me.wn4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ex7
        '
        Me.ex7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex7.Location = New System.Drawing.Point(193, 229)
        Me.ex7.Name = "ex7"
        Me.ex7.Size = New System.Drawing.Size(186, 24)
        Me.ex7.TabIndex = 24
        Me.ex7.Tag = "7"
        Me.ex7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex8
        '
        Me.ex8.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex8.Location = New System.Drawing.Point(193, 257)
        Me.ex8.Name = "ex8"
        Me.ex8.Size = New System.Drawing.Size(186, 24)
        Me.ex8.TabIndex = 23
        Me.ex8.Tag = "8"
        Me.ex8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex6
        '
        Me.ex6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex6.Location = New System.Drawing.Point(193, 201)
        Me.ex6.Name = "ex6"
        Me.ex6.Size = New System.Drawing.Size(186, 24)
        Me.ex6.TabIndex = 22
        Me.ex6.Tag = "6"
        Me.ex6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex5
        '
        Me.ex5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex5.Location = New System.Drawing.Point(193, 173)
        Me.ex5.Name = "ex5"
        Me.ex5.Size = New System.Drawing.Size(186, 24)
        Me.ex5.TabIndex = 21
        Me.ex5.Tag = "5"
        Me.ex5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex9
        '
        Me.ex9.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex9.Location = New System.Drawing.Point(381, 173)
        Me.ex9.Name = "ex9"
        Me.ex9.Size = New System.Drawing.Size(187, 24)
        Me.ex9.TabIndex = 25
        Me.ex9.Tag = "9"
        Me.ex9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.p1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p1.Location = New System.Drawing.Point(4, 32)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(20, 24)
        Me.p1.TabIndex = 26
        Me.p1.Tag = "1"
        Me.p1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.p2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p2.Location = New System.Drawing.Point(4, 60)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(20, 24)
        Me.p2.TabIndex = 27
        Me.p2.Tag = "2"
        Me.p2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.p4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p4.Location = New System.Drawing.Point(4, 116)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(20, 24)
        Me.p4.TabIndex = 29
        Me.p4.Tag = "4"
        Me.p4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.p3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p3.Location = New System.Drawing.Point(4, 88)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(20, 24)
        Me.p3.TabIndex = 28
        Me.p3.Tag = "3"
        Me.p3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.p5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p5.Location = New System.Drawing.Point(4, 144)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(20, 24)
        Me.p5.TabIndex = 34
        Me.p5.Tag = "5"
        Me.p5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sh5
        '
        Me.sh5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.sh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sh5.Location = New System.Drawing.Point(331, 144)
        Me.sh5.Name = "sh5"
        Me.sh5.Size = New System.Drawing.Size(48, 24)
        Me.sh5.TabIndex = 33
        Me.sh5.Tag = "5"
        Me.sh5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pl5
        '
        Me.pl5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.pl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pl5.Location = New System.Drawing.Point(281, 144)
        Me.pl5.Name = "pl5"
        Me.pl5.Size = New System.Drawing.Size(48, 24)
        Me.pl5.TabIndex = 32
        Me.pl5.Tag = "5"
        Me.pl5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'wn5
        '
        Me.wn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.wn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wn5.Location = New System.Drawing.Point(231, 144)
        Me.wn5.Name = "wn5"
        Me.wn5.Size = New System.Drawing.Size(48, 24)
        Me.wn5.TabIndex = 31
        Me.wn5.Tag = "5"
        Me.wn5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'r5
        '
        Me.r5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.r5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r5.Location = New System.Drawing.Point(26, 144)
        Me.r5.Name = "r5"
        Me.r5.Size = New System.Drawing.Size(203, 24)
        Me.r5.TabIndex = 30
        Me.r5.Tag = "5"
        Me.r5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex14
        '
        Me.ex14.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex14.Location = New System.Drawing.Point(381, 32)
        Me.ex14.Name = "ex14"
        Me.ex14.Size = New System.Drawing.Size(187, 24)
        Me.ex14.TabIndex = 39
        Me.ex14.Tag = "14"
        Me.ex14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex12
        '
        Me.ex12.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex12.Location = New System.Drawing.Point(381, 257)
        Me.ex12.Name = "ex12"
        Me.ex12.Size = New System.Drawing.Size(187, 24)
        Me.ex12.TabIndex = 38
        Me.ex12.Tag = "12"
        Me.ex12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex13
        '
        Me.ex13.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex13.Location = New System.Drawing.Point(381, 4)
        Me.ex13.Name = "ex13"
        Me.ex13.Size = New System.Drawing.Size(187, 24)
        Me.ex13.TabIndex = 37
        Me.ex13.Tag = "13"
        Me.ex13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex11
        '
        Me.ex11.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex11.Location = New System.Drawing.Point(381, 229)
        Me.ex11.Name = "ex11"
        Me.ex11.Size = New System.Drawing.Size(187, 24)
        Me.ex11.TabIndex = 36
        Me.ex11.Tag = "11"
        Me.ex11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex10
        '
        Me.ex10.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex10.Location = New System.Drawing.Point(381, 201)
        Me.ex10.Name = "ex10"
        Me.ex10.Size = New System.Drawing.Size(187, 24)
        Me.ex10.TabIndex = 35
        Me.ex10.Tag = "10"
        Me.ex10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex18
        '
        Me.ex18.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex18.Location = New System.Drawing.Point(381, 144)
        Me.ex18.Name = "ex18"
        Me.ex18.Size = New System.Drawing.Size(187, 24)
        Me.ex18.TabIndex = 43
        Me.ex18.Tag = "18"
        Me.ex18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex16
        '
        Me.ex16.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex16.Location = New System.Drawing.Point(381, 88)
        Me.ex16.Name = "ex16"
        Me.ex16.Size = New System.Drawing.Size(187, 24)
        Me.ex16.TabIndex = 42
        Me.ex16.Tag = "16"
        Me.ex16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex17
        '
        Me.ex17.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex17.Location = New System.Drawing.Point(381, 116)
        Me.ex17.Name = "ex17"
        Me.ex17.Size = New System.Drawing.Size(187, 24)
        Me.ex17.TabIndex = 41
        Me.ex17.Tag = "17"
        Me.ex17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ex15
        '
        Me.ex15.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ex15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex15.Location = New System.Drawing.Point(381, 60)
        Me.ex15.Name = "ex15"
        Me.ex15.Size = New System.Drawing.Size(187, 24)
        Me.ex15.TabIndex = 40
        Me.ex15.Tag = "15"
        Me.ex15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TermResult
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(572, 287)
        Me.ControlBox = False
        Me.Controls.Add(Me.ex18)
        Me.Controls.Add(Me.ex16)
        Me.Controls.Add(Me.ex17)
        Me.Controls.Add(Me.ex15)
        Me.Controls.Add(Me.ex14)
        Me.Controls.Add(Me.ex12)
        Me.Controls.Add(Me.ex13)
        Me.Controls.Add(Me.ex11)
        Me.Controls.Add(Me.ex10)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.sh5)
        Me.Controls.Add(Me.pl5)
        Me.Controls.Add(Me.wn5)
        Me.Controls.Add(Me.r5)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.ex9)
        Me.Controls.Add(Me.ex7)
        Me.Controls.Add(Me.ex8)
        Me.Controls.Add(Me.ex6)
        Me.Controls.Add(Me.ex5)
        Me.Controls.Add(Me.sh4)
        Me.Controls.Add(Me.pl4)
        Me.Controls.Add(Me.wn4)
        Me.Controls.Add(Me.sh3)
        Me.Controls.Add(Me.pl3)
        Me.Controls.Add(Me.wn3)
        Me.Controls.Add(Me.sh2)
        Me.Controls.Add(Me.pl2)
        Me.Controls.Add(Me.wn2)
        Me.Controls.Add(Me.sh1)
        Me.Controls.Add(Me.pl1)
        Me.Controls.Add(Me.wn1)
        Me.Controls.Add(Me.ex3)
        Me.Controls.Add(Me.r4)
        Me.Controls.Add(Me.ex4)
        Me.Controls.Add(Me.r3)
        Me.Controls.Add(Me.ex2)
        Me.Controls.Add(Me.r2)
        Me.Controls.Add(Me.ex1)
        Me.Controls.Add(Me.r1)
        Me.Controls.Add(Me.labResult)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "TermResult"
        Me.Text = "RESULT SCREEN"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
