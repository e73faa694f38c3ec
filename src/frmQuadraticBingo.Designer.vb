Partial Class frmQuadraticBingo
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnSquare3_3 As System.Windows.Forms.Button
    Friend WithEvents btnSquare3_2 As System.Windows.Forms.Button
    Friend WithEvents btnSquare3_1 As System.Windows.Forms.Button
    Friend WithEvents btnSquare3_0 As System.Windows.Forms.Button
    Friend WithEvents btnSquare2_3 As System.Windows.Forms.Button
    Friend WithEvents btnSquare2_2 As System.Windows.Forms.Button
    Friend WithEvents btnSquare2_1 As System.Windows.Forms.Button
    Friend WithEvents btnSquare2_0 As System.Windows.Forms.Button
    Friend WithEvents btnSquare1_3 As System.Windows.Forms.Button
    Friend WithEvents btnSquare1_2 As System.Windows.Forms.Button
    Friend WithEvents btnSquare1_1 As System.Windows.Forms.Button
    Friend WithEvents btnSquare1_0 As System.Windows.Forms.Button
    Friend WithEvents btnSquare0_3 As System.Windows.Forms.Button
    Friend WithEvents btnSquare0_2 As System.Windows.Forms.Button
    Friend WithEvents btnSquare0_1 As System.Windows.Forms.Button
    Friend WithEvents btnSquare0_0 As System.Windows.Forms.Button
    Friend WithEvents btnFactor1 As System.Windows.Forms.Button
    Friend WithEvents grpFactors As System.Windows.Forms.GroupBox
    Friend WithEvents btnFactor2 As System.Windows.Forms.Button
    Friend WithEvents btnFactor3 As System.Windows.Forms.Button
    Friend WithEvents btnFactor4 As System.Windows.Forms.Button
    Friend WithEvents btnFactor5 As System.Windows.Forms.Button
    Friend WithEvents btnFactor6 As System.Windows.Forms.Button
    Friend WithEvents btnFactor7 As System.Windows.Forms.Button
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblFactorsSelected As System.Windows.Forms.Label
    Friend WithEvents lblFirstFactor As System.Windows.Forms.Label
    Friend WithEvents lblSecondFactor As System.Windows.Forms.Label
    Friend WithEvents grpBoard As System.Windows.Forms.GroupBox
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents grpFactorsSelected As System.Windows.Forms.GroupBox
    Friend WithEvents grpAids As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblPlayer As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmQuadraticBingo))
        Me.btnSquare3_3 = New System.Windows.Forms.Button()
        Me.btnSquare3_2 = New System.Windows.Forms.Button()
        Me.btnSquare3_1 = New System.Windows.Forms.Button()
        Me.btnSquare3_0 = New System.Windows.Forms.Button()
        Me.btnSquare2_3 = New System.Windows.Forms.Button()
        Me.btnSquare2_2 = New System.Windows.Forms.Button()
        Me.btnSquare2_1 = New System.Windows.Forms.Button()
        Me.btnSquare2_0 = New System.Windows.Forms.Button()
        Me.btnSquare1_3 = New System.Windows.Forms.Button()
        Me.btnSquare1_2 = New System.Windows.Forms.Button()
        Me.btnSquare1_1 = New System.Windows.Forms.Button()
        Me.btnSquare1_0 = New System.Windows.Forms.Button()
        Me.btnSquare0_3 = New System.Windows.Forms.Button()
        Me.btnSquare0_2 = New System.Windows.Forms.Button()
        Me.btnSquare0_1 = New System.Windows.Forms.Button()
        Me.btnSquare0_0 = New System.Windows.Forms.Button()
        Me.grpBoard = New System.Windows.Forms.GroupBox()
        Me.btnFactor1 = New System.Windows.Forms.Button()
        Me.btnFactor2 = New System.Windows.Forms.Button()
        Me.btnFactor3 = New System.Windows.Forms.Button()
        Me.btnFactor4 = New System.Windows.Forms.Button()
        Me.btnFactor5 = New System.Windows.Forms.Button()
        Me.btnFactor6 = New System.Windows.Forms.Button()
        Me.grpFactors = New System.Windows.Forms.GroupBox()
        Me.btnFactor7 = New System.Windows.Forms.Button()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblFactorsSelected = New System.Windows.Forms.Label()
        Me.lblFirstFactor = New System.Windows.Forms.Label()
        Me.lblSecondFactor = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.grpFactorsSelected = New System.Windows.Forms.GroupBox()
        Me.grpAids = New System.Windows.Forms.GroupBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblPlayer = New System.Windows.Forms.Label()
        Me.grpBoard.SuspendLayout()
        Me.grpFactors.SuspendLayout()
        Me.grpFactorsSelected.SuspendLayout()
        Me.grpAids.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSquare3_3
        '
        Me.btnSquare3_3.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare3_3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare3_3.Location = New System.Drawing.Point(320, 120)
        Me.btnSquare3_3.Name = "btnSquare3_3"
        Me.btnSquare3_3.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare3_3.TabIndex = 15
        '
        'btnSquare3_2
        '
        Me.btnSquare3_2.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare3_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare3_2.Location = New System.Drawing.Point(216, 120)
        Me.btnSquare3_2.Name = "btnSquare3_2"
        Me.btnSquare3_2.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare3_2.TabIndex = 14
        '
        'btnSquare3_1
        '
        Me.btnSquare3_1.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare3_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare3_1.Location = New System.Drawing.Point(112, 120)
        Me.btnSquare3_1.Name = "btnSquare3_1"
        Me.btnSquare3_1.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare3_1.TabIndex = 13
        '
        'btnSquare3_0
        '
        Me.btnSquare3_0.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare3_0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare3_0.Location = New System.Drawing.Point(8, 120)
        Me.btnSquare3_0.Name = "btnSquare3_0"
        Me.btnSquare3_0.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare3_0.TabIndex = 12
        '
        'btnSquare2_3
        '
        Me.btnSquare2_3.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare2_3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare2_3.Location = New System.Drawing.Point(320, 88)
        Me.btnSquare2_3.Name = "btnSquare2_3"
        Me.btnSquare2_3.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare2_3.TabIndex = 11
        '
        'btnSquare2_2
        '
        Me.btnSquare2_2.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare2_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare2_2.Location = New System.Drawing.Point(216, 88)
        Me.btnSquare2_2.Name = "btnSquare2_2"
        Me.btnSquare2_2.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare2_2.TabIndex = 10
        '
        'btnSquare2_1
        '
        Me.btnSquare2_1.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare2_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare2_1.Location = New System.Drawing.Point(112, 88)
        Me.btnSquare2_1.Name = "btnSquare2_1"
        Me.btnSquare2_1.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare2_1.TabIndex = 9
        '
        'btnSquare2_0
        '
        Me.btnSquare2_0.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare2_0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare2_0.Location = New System.Drawing.Point(8, 88)
        Me.btnSquare2_0.Name = "btnSquare2_0"
        Me.btnSquare2_0.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare2_0.TabIndex = 8
        '
        'btnSquare1_3
        '
        Me.btnSquare1_3.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare1_3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare1_3.Location = New System.Drawing.Point(320, 56)
        Me.btnSquare1_3.Name = "btnSquare1_3"
        Me.btnSquare1_3.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare1_3.TabIndex = 7
        '
        'btnSquare1_2
        '
        Me.btnSquare1_2.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare1_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare1_2.Location = New System.Drawing.Point(216, 56)
        Me.btnSquare1_2.Name = "btnSquare1_2"
        Me.btnSquare1_2.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare1_2.TabIndex = 6
        '
        'btnSquare1_1
        '
        Me.btnSquare1_1.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare1_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare1_1.Location = New System.Drawing.Point(112, 56)
        Me.btnSquare1_1.Name = "btnSquare1_1"
        Me.btnSquare1_1.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare1_1.TabIndex = 5
        '
        'btnSquare1_0
        '
        Me.btnSquare1_0.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare1_0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare1_0.Location = New System.Drawing.Point(8, 56)
        Me.btnSquare1_0.Name = "btnSquare1_0"
        Me.btnSquare1_0.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare1_0.TabIndex = 4
        '
        'btnSquare0_3
        '
        Me.btnSquare0_3.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare0_3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare0_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare0_3.Location = New System.Drawing.Point(320, 24)
        Me.btnSquare0_3.Name = "btnSquare0_3"
        Me.btnSquare0_3.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare0_3.TabIndex = 3
        '
        'btnSquare0_2
        '
        Me.btnSquare0_2.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare0_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare0_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare0_2.Location = New System.Drawing.Point(216, 24)
        Me.btnSquare0_2.Name = "btnSquare0_2"
        Me.btnSquare0_2.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare0_2.TabIndex = 2
        '
        'btnSquare0_1
        '
        Me.btnSquare0_1.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare0_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare0_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare0_1.Location = New System.Drawing.Point(112, 24)
        Me.btnSquare0_1.Name = "btnSquare0_1"
        Me.btnSquare0_1.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare0_1.TabIndex = 1
        '
        'btnSquare0_0
        '
        Me.btnSquare0_0.BackColor = System.Drawing.SystemColors.Control
        Me.btnSquare0_0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSquare0_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSquare0_0.Location = New System.Drawing.Point(8, 24)
        Me.btnSquare0_0.Name = "btnSquare0_0"
        Me.btnSquare0_0.Size = New System.Drawing.Size(100, 25)
        Me.btnSquare0_0.TabIndex = 0
        '
        'grpBoard
        '
        Me.grpBoard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpBoard.Controls.Add(Me.btnSquare3_3)
        Me.grpBoard.Controls.Add(Me.btnSquare3_2)
        Me.grpBoard.Controls.Add(Me.btnSquare3_1)
        Me.grpBoard.Controls.Add(Me.btnSquare3_0)
        Me.grpBoard.Controls.Add(Me.btnSquare2_3)
        Me.grpBoard.Controls.Add(Me.btnSquare2_2)
        Me.grpBoard.Controls.Add(Me.btnSquare2_1)
        Me.grpBoard.Controls.Add(Me.btnSquare2_0)
        Me.grpBoard.Controls.Add(Me.btnSquare1_3)
        Me.grpBoard.Controls.Add(Me.btnSquare1_2)
        Me.grpBoard.Controls.Add(Me.btnSquare1_1)
        Me.grpBoard.Controls.Add(Me.btnSquare1_0)
        Me.grpBoard.Controls.Add(Me.btnSquare0_3)
        Me.grpBoard.Controls.Add(Me.btnSquare0_2)
        Me.grpBoard.Controls.Add(Me.btnSquare0_1)
        Me.grpBoard.Controls.Add(Me.btnSquare0_0)
        Me.grpBoard.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoard.ForeColor = System.Drawing.Color.Yellow
        Me.grpBoard.Location = New System.Drawing.Point(192, 16)
        Me.grpBoard.Name = "grpBoard"
        Me.grpBoard.Size = New System.Drawing.Size(432, 152)
        Me.grpBoard.TabIndex = 1
        Me.grpBoard.TabStop = False
        Me.grpBoard.Text = "Quadratics"
        Me.ToolTip1.SetToolTip(Me.grpBoard, "Select Quadratic")
        '
        'btnFactor1
        '
        Me.btnFactor1.BackColor = System.Drawing.SystemColors.Control
        Me.btnFactor1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFactor1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFactor1.Location = New System.Drawing.Point(19, 27)
        Me.btnFactor1.Name = "btnFactor1"
        Me.btnFactor1.TabIndex = 0
        Me.btnFactor1.Text = "x + 1"
        '
        'btnFactor2
        '
        Me.btnFactor2.BackColor = System.Drawing.SystemColors.Control
        Me.btnFactor2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFactor2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFactor2.Location = New System.Drawing.Point(19, 63)
        Me.btnFactor2.Name = "btnFactor2"
        Me.btnFactor2.TabIndex = 1
        Me.btnFactor2.Text = "x - 1"
        '
        'btnFactor3
        '
        Me.btnFactor3.BackColor = System.Drawing.SystemColors.Control
        Me.btnFactor3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFactor3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFactor3.Location = New System.Drawing.Point(19, 99)
        Me.btnFactor3.Name = "btnFactor3"
        Me.btnFactor3.TabIndex = 2
        Me.btnFactor3.Text = "x + 2"
        '
        'btnFactor4
        '
        Me.btnFactor4.BackColor = System.Drawing.SystemColors.Control
        Me.btnFactor4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFactor4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFactor4.Location = New System.Drawing.Point(19, 135)
        Me.btnFactor4.Name = "btnFactor4"
        Me.btnFactor4.TabIndex = 3
        Me.btnFactor4.Text = "x - 2"
        '
        'btnFactor5
        '
        Me.btnFactor5.BackColor = System.Drawing.SystemColors.Control
        Me.btnFactor5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFactor5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFactor5.Location = New System.Drawing.Point(19, 171)
        Me.btnFactor5.Name = "btnFactor5"
        Me.btnFactor5.TabIndex = 4
        Me.btnFactor5.Text = "x + 3"
        '
        'btnFactor6
        '
        Me.btnFactor6.BackColor = System.Drawing.SystemColors.Control
        Me.btnFactor6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFactor6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFactor6.Location = New System.Drawing.Point(19, 207)
        Me.btnFactor6.Name = "btnFactor6"
        Me.btnFactor6.TabIndex = 5
        Me.btnFactor6.Text = "x - 3"
        '
        'grpFactors
        '
        Me.grpFactors.BackColor = System.Drawing.Color.Red
        Me.grpFactors.Controls.Add(Me.btnFactor7)
        Me.grpFactors.Controls.Add(Me.btnFactor1)
        Me.grpFactors.Controls.Add(Me.btnFactor2)
        Me.grpFactors.Controls.Add(Me.btnFactor3)
        Me.grpFactors.Controls.Add(Me.btnFactor4)
        Me.grpFactors.Controls.Add(Me.btnFactor5)
        Me.grpFactors.Controls.Add(Me.btnFactor6)
        Me.grpFactors.Location = New System.Drawing.Point(24, 16)
        Me.grpFactors.Name = "grpFactors"
        Me.grpFactors.Size = New System.Drawing.Size(112, 280)
        Me.grpFactors.TabIndex = 0
        Me.grpFactors.TabStop = False
        Me.grpFactors.Text = "Factors"
        Me.ToolTip1.SetToolTip(Me.grpFactors, "Select factors")
        '
        'btnFactor7
        '
        Me.btnFactor7.BackColor = System.Drawing.SystemColors.Control
        Me.btnFactor7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFactor7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFactor7.Location = New System.Drawing.Point(19, 240)
        Me.btnFactor7.Name = "btnFactor7"
        Me.btnFactor7.TabIndex = 6
        Me.btnFactor7.Text = "x - 3"
        '
        'btnNewGame
        '
        Me.btnNewGame.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNewGame.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewGame.Location = New System.Drawing.Point(544, 264)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(96, 23)
        Me.btnNewGame.TabIndex = 4
        Me.btnNewGame.Text = "&New Game"
        Me.ToolTip1.SetToolTip(Me.btnNewGame, "Start a new game")
        '
        'btnExit
        '
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnExit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(248, 24)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(72, 23)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.ToolTip1.SetToolTip(Me.btnExit, "End the program")
        '
        'lblFactorsSelected
        '
        Me.lblFactorsSelected.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactorsSelected.Location = New System.Drawing.Point(15, 17)
        Me.lblFactorsSelected.Name = "lblFactorsSelected"
        Me.lblFactorsSelected.Size = New System.Drawing.Size(128, 23)
        Me.lblFactorsSelected.TabIndex = 0
        Me.lblFactorsSelected.Text = "Factors selected:"
        Me.lblFactorsSelected.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFirstFactor
        '
        Me.lblFirstFactor.BackColor = System.Drawing.Color.Yellow
        Me.lblFirstFactor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstFactor.Location = New System.Drawing.Point(159, 17)
        Me.lblFirstFactor.Name = "lblFirstFactor"
        Me.lblFirstFactor.Size = New System.Drawing.Size(75, 23)
        Me.lblFirstFactor.TabIndex = 1
        Me.lblFirstFactor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecondFactor
        '
        Me.lblSecondFactor.BackColor = System.Drawing.Color.Yellow
        Me.lblSecondFactor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondFactor.Location = New System.Drawing.Point(255, 17)
        Me.lblSecondFactor.Name = "lblSecondFactor"
        Me.lblSecondFactor.Size = New System.Drawing.Size(75, 23)
        Me.lblSecondFactor.TabIndex = 2
        Me.lblSecondFactor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnHelp
        '
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnHelp.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(24, 24)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(72, 23)
        Me.btnHelp.TabIndex = 0
        Me.btnHelp.Text = "&Help"
        Me.ToolTip1.SetToolTip(Me.btnHelp, "Help")
        '
        'btnAbout
        '
        Me.btnAbout.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAbout.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbout.Location = New System.Drawing.Point(136, 24)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(72, 23)
        Me.btnAbout.TabIndex = 1
        Me.btnAbout.Text = "&About"
        Me.ToolTip1.SetToolTip(Me.btnAbout, "Details about the program")
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "QuadraticBingo.chm"
        '
        'grpFactorsSelected
        '
        Me.grpFactorsSelected.Controls.Add(Me.lblSecondFactor)
        Me.grpFactorsSelected.Controls.Add(Me.lblFactorsSelected)
        Me.grpFactorsSelected.Controls.Add(Me.lblFirstFactor)
        Me.grpFactorsSelected.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpFactorsSelected.Location = New System.Drawing.Point(192, 176)
        Me.grpFactorsSelected.Name = "grpFactorsSelected"
        Me.grpFactorsSelected.Size = New System.Drawing.Size(344, 56)
        Me.grpFactorsSelected.TabIndex = 2
        Me.grpFactorsSelected.TabStop = False
        Me.ToolTip1.SetToolTip(Me.grpFactorsSelected, "Factors selected")
        '
        'grpAids
        '
        Me.grpAids.Controls.Add(Me.btnHelp)
        Me.grpAids.Controls.Add(Me.btnAbout)
        Me.grpAids.Controls.Add(Me.btnExit)
        Me.grpAids.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpAids.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAids.Location = New System.Drawing.Point(192, 240)
        Me.grpAids.Name = "grpAids"
        Me.grpAids.Size = New System.Drawing.Size(344, 56)
        Me.grpAids.TabIndex = 3
        Me.grpAids.TabStop = False
        Me.grpAids.Text = "Aids"
        '
        'lblPlayer
        '
        Me.lblPlayer.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer.ForeColor = System.Drawing.Color.Red
        Me.lblPlayer.Location = New System.Drawing.Point(24, 304)
        Me.lblPlayer.Name = "lblPlayer"
        Me.lblPlayer.Size = New System.Drawing.Size(600, 32)
        Me.lblPlayer.TabIndex = 31
        Me.lblPlayer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblPlayer, "Information")
        '
        'frmQuadraticBingo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 18)
        Me.ClientSize = New System.Drawing.Size(648, 340)
        Me.Controls.Add(Me.grpAids)
        Me.Controls.Add(Me.grpFactorsSelected)
        Me.Controls.Add(Me.lblPlayer)
        Me.Controls.Add(Me.grpFactors)
        Me.Controls.Add(Me.grpBoard)
        Me.Controls.Add(Me.btnNewGame)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmQuadraticBingo"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Quadratic Bingo"
        Me.grpBoard.ResumeLayout(False)
        Me.grpFactors.ResumeLayout(False)
        Me.grpFactorsSelected.ResumeLayout(False)
        Me.grpAids.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
