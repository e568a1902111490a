<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Volume_Setup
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Volume_Setup))
        Me.Label_Instructions2 = New System.Windows.Forms.Label()
        Me.Button_Skip = New System.Windows.Forms.Button()
        Me.Button_Quit = New System.Windows.Forms.Button()
        Me.Label_RecordingInstructions = New System.Windows.Forms.Label()
        Me.Label_Box1 = New System.Windows.Forms.Label()
        Me.ListBox_Mixers = New System.Windows.Forms.ListBox()
        Me.Label_Box2 = New System.Windows.Forms.Label()
        Me.ListBox_DestLines = New System.Windows.Forms.ListBox()
        Me.Label_DeviceToSelect = New System.Windows.Forms.Label()
        Me.Button_Examples = New System.Windows.Forms.Button()
        Me.Button_Fail = New System.Windows.Forms.Button()
        Me.Label_Instructions = New System.Windows.Forms.Label()
        Me.Label_Primary = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label_Test_Instruction = New System.Windows.Forms.Label()
        Me.TrackBar_Test = New System.Windows.Forms.TrackBar()
        Me.CheckBox_Test = New System.Windows.Forms.CheckBox()
        Me.Button_Continue = New System.Windows.Forms.Button()
        Me.Label_Test = New System.Windows.Forms.Label()
        Me.ListBox_EN = New System.Windows.Forms.ListBox()
        Me.ListBox_FR = New System.Windows.Forms.ListBox()
        Me.ListBox_IT = New System.Windows.Forms.ListBox()
        Me.ListBox_ES = New System.Windows.Forms.ListBox()
        Me.ListBox_DE = New System.Windows.Forms.ListBox()
        Me.Timer_VolWindow = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_HelpClosed = New System.Windows.Forms.Timer(Me.components)
        Me.Process_VolWindow = New System.Diagnostics.Process()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Test, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Instructions2
        '
        Me.Label_Instructions2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Instructions2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Instructions2.Location = New System.Drawing.Point(10, 10)
        Me.Label_Instructions2.Name = "Label_Instructions2"
        Me.Label_Instructions2.Size = New System.Drawing.Size(460, 60)
        Me.Label_Instructions2.TabIndex = 1
        '
        'Button_Skip
        '
        Me.Button_Skip.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Skip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Skip.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Skip.Location = New System.Drawing.Point(10, 80)
        Me.Button_Skip.Name = "Button_Skip"
        Me.Button_Skip.Size = New System.Drawing.Size(110, 30)
        Me.Button_Skip.TabIndex = 2
        Me.Button_Skip.UseVisualStyleBackColor = False
        '
        'Button_Quit
        '
        Me.Button_Quit.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Quit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Quit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Quit.Location = New System.Drawing.Point(240, 320)
        Me.Button_Quit.Name = "Button_Quit"
        Me.Button_Quit.Size = New System.Drawing.Size(110, 30)
        Me.Button_Quit.TabIndex = 3
        Me.Button_Quit.UseVisualStyleBackColor = False
        '
        'Label_RecordingInstructions
        '
        Me.Label_RecordingInstructions.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RecordingInstructions.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_RecordingInstructions.Location = New System.Drawing.Point(10, 10)
        Me.Label_RecordingInstructions.Name = "Label_RecordingInstructions"
        Me.Label_RecordingInstructions.Size = New System.Drawing.Size(460, 60)
        Me.Label_RecordingInstructions.TabIndex = 4
        Me.Label_RecordingInstructions.Visible = False
        '
        'Label_Box1
        '
        Me.Label_Box1.AutoSize = True
        Me.Label_Box1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Box1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Box1.Location = New System.Drawing.Point(10, 75)
        Me.Label_Box1.Name = "Label_Box1"
        Me.Label_Box1.Size = New System.Drawing.Size(80, 16)
        Me.Label_Box1.TabIndex = 5
        Me.Label_Box1.Visible = False
        '
        'ListBox_Mixers
        '
        Me.ListBox_Mixers.FormattingEnabled = True
        Me.ListBox_Mixers.IntegralHeight = False
        Me.ListBox_Mixers.Location = New System.Drawing.Point(10, 95)
        Me.ListBox_Mixers.Name = "ListBox_Mixers"
        Me.ListBox_Mixers.Size = New System.Drawing.Size(225, 150)
        Me.ListBox_Mixers.TabIndex = 6
        Me.ListBox_Mixers.Visible = False
        '
        'Label_Box2
        '
        Me.Label_Box2.AutoSize = True
        Me.Label_Box2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Box2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Box2.Location = New System.Drawing.Point(245, 75)
        Me.Label_Box2.Name = "Label_Box2"
        Me.Label_Box2.Size = New System.Drawing.Size(80, 16)
        Me.Label_Box2.TabIndex = 7
        Me.Label_Box2.Visible = False
        '
        'ListBox_DestLines
        '
        Me.ListBox_DestLines.FormattingEnabled = True
        Me.ListBox_DestLines.IntegralHeight = False
        Me.ListBox_DestLines.Location = New System.Drawing.Point(245, 95)
        Me.ListBox_DestLines.Name = "ListBox_DestLines"
        Me.ListBox_DestLines.Size = New System.Drawing.Size(225, 150)
        Me.ListBox_DestLines.TabIndex = 8
        Me.ListBox_DestLines.Visible = False
        '
        'Label_DeviceToSelect
        '
        Me.Label_DeviceToSelect.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DeviceToSelect.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_DeviceToSelect.Location = New System.Drawing.Point(10, 250)
        Me.Label_DeviceToSelect.Name = "Label_DeviceToSelect"
        Me.Label_DeviceToSelect.Size = New System.Drawing.Size(460, 40)
        Me.Label_DeviceToSelect.TabIndex = 9
        Me.Label_DeviceToSelect.Visible = False
        '
        'Button_Examples
        '
        Me.Button_Examples.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Examples.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Examples.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Examples.Location = New System.Drawing.Point(10, 320)
        Me.Button_Examples.Name = "Button_Examples"
        Me.Button_Examples.Size = New System.Drawing.Size(110, 30)
        Me.Button_Examples.TabIndex = 10
        Me.Button_Examples.UseVisualStyleBackColor = False
        Me.Button_Examples.Visible = False
        '
        'Button_Fail
        '
        Me.Button_Fail.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Fail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Fail.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Fail.Location = New System.Drawing.Point(130, 320)
        Me.Button_Fail.Name = "Button_Fail"
        Me.Button_Fail.Size = New System.Drawing.Size(140, 30)
        Me.Button_Fail.TabIndex = 11
        Me.Button_Fail.UseVisualStyleBackColor = False
        Me.Button_Fail.Visible = False
        '
        'Label_Instructions
        '
        Me.Label_Instructions.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Instructions.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Instructions.Location = New System.Drawing.Point(10, 10)
        Me.Label_Instructions.Name = "Label_Instructions"
        Me.Label_Instructions.Size = New System.Drawing.Size(460, 60)
        Me.Label_Instructions.TabIndex = 12
        Me.Label_Instructions.Visible = False
        '
        'Label_Primary
        '
        Me.Label_Primary.AutoSize = True
        Me.Label_Primary.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Primary.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Primary.Location = New System.Drawing.Point(10, 75)
        Me.Label_Primary.Name = "Label_Primary"
        Me.Label_Primary.Size = New System.Drawing.Size(80, 16)
        Me.Label_Primary.TabIndex = 13
        Me.Label_Primary.Visible = False
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(10, 95)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(300, 45)
        Me.TrackBar1.TabIndex = 14
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.Value = 50
        Me.TrackBar1.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox1.Location = New System.Drawing.Point(10, 145)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Label_Test_Instruction
        '
        Me.Label_Test_Instruction.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Instruction.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Test_Instruction.Location = New System.Drawing.Point(10, 180)
        Me.Label_Test_Instruction.Name = "Label_Test_Instruction"
        Me.Label_Test_Instruction.Size = New System.Drawing.Size(460, 40)
        Me.Label_Test_Instruction.TabIndex = 16
        Me.Label_Test_Instruction.Visible = False
        '
        'TrackBar_Test
        '
        Me.TrackBar_Test.Location = New System.Drawing.Point(10, 220)
        Me.TrackBar_Test.Maximum = 100
        Me.TrackBar_Test.Name = "TrackBar_Test"
        Me.TrackBar_Test.Size = New System.Drawing.Size(300, 45)
        Me.TrackBar_Test.TabIndex = 17
        Me.TrackBar_Test.TickFrequency = 10
        Me.TrackBar_Test.Value = 50
        Me.TrackBar_Test.Visible = False
        '
        'CheckBox_Test
        '
        Me.CheckBox_Test.AutoSize = True
        Me.CheckBox_Test.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Test.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox_Test.Location = New System.Drawing.Point(10, 270)
        Me.CheckBox_Test.Name = "CheckBox_Test"
        Me.CheckBox_Test.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox_Test.TabIndex = 18
        Me.CheckBox_Test.UseVisualStyleBackColor = True
        Me.CheckBox_Test.Visible = False
        '
        'Button_Continue
        '
        Me.Button_Continue.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Continue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Continue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Continue.Location = New System.Drawing.Point(360, 320)
        Me.Button_Continue.Name = "Button_Continue"
        Me.Button_Continue.Size = New System.Drawing.Size(110, 30)
        Me.Button_Continue.TabIndex = 19
        Me.Button_Continue.UseVisualStyleBackColor = False
        Me.Button_Continue.Visible = False
        '
        'Label_Test
        '
        Me.Label_Test.AutoSize = True
        Me.Label_Test.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Test.Location = New System.Drawing.Point(300, 85)
        Me.Label_Test.Name = "Label_Test"
        Me.Label_Test.Size = New System.Drawing.Size(40, 16)
        Me.Label_Test.TabIndex = 20
        Me.Label_Test.Visible = False
        '
        'ListBox_EN
        '
        Me.ListBox_EN.FormattingEnabled = True
        Me.ListBox_EN.Items.AddRange(New Object() {resources.GetString("ListBox_EN.Items"), resources.GetString("ListBox_EN.Items1"), resources.GetString("ListBox_EN.Items2"), resources.GetString("ListBox_EN.Items3"), resources.GetString("ListBox_EN.Items4"), resources.GetString("ListBox_EN.Items5"), resources.GetString("ListBox_EN.Items6"), resources.GetString("ListBox_EN.Items7"), resources.GetString("ListBox_EN.Items8"), resources.GetString("ListBox_EN.Items9"), resources.GetString("ListBox_EN.Items10"), resources.GetString("ListBox_EN.Items11"), resources.GetString("ListBox_EN.Items12"), resources.GetString("ListBox_EN.Items13"), resources.GetString("ListBox_EN.Items14"), resources.GetString("ListBox_EN.Items15"), resources.GetString("ListBox_EN.Items16"), resources.GetString("ListBox_EN.Items17"), resources.GetString("ListBox_EN.Items18"), resources.GetString("ListBox_EN.Items19"), resources.GetString("ListBox_EN.Items20"), resources.GetString("ListBox_EN.Items21"), resources.GetString("ListBox_EN.Items22"), resources.GetString("ListBox_EN.Items23"), resources.GetString("ListBox_EN.Items24"), resources.GetString("ListBox_EN.Items25"), resources.GetString("ListBox_EN.Items26"), resources.GetString("ListBox_EN.Items27"), resources.GetString("ListBox_EN.Items28"), resources.GetString("ListBox_EN.Items29"), resources.GetString("ListBox_EN.Items30"), resources.GetString("ListBox_EN.Items31"), resources.GetString("ListBox_EN.Items32"), resources.GetString("ListBox_EN.Items33"), resources.GetString("ListBox_EN.Items34"), resources.GetString("ListBox_EN.Items35"), resources.GetString("ListBox_EN.Items36"), resources.GetString("ListBox_EN.Items37"), resources.GetString("ListBox_EN.Items38"), resources.GetString("ListBox_EN.Items39"), resources.GetString("ListBox_EN.Items40"), resources.GetString("ListBox_EN.Items41"), resources.GetString("ListBox_EN.Items42"), resources.GetString("ListBox_EN.Items43"), resources.GetString("ListBox_EN.Items44"), resources.GetString("ListBox_EN.Items45"), resources.GetString("ListBox_EN.Items46"), resources.GetString("ListBox_EN.Items47"), resources.GetString("ListBox_EN.Items48"), resources.GetString("ListBox_EN.Items49"), resources.GetString("ListBox_EN.Items50"), resources.GetString("ListBox_EN.Items51"), resources.GetString("ListBox_EN.Items52"), resources.GetString("ListBox_EN.Items53"), resources.GetString("ListBox_EN.Items54"), resources.GetString("ListBox_EN.Items55"), resources.GetString("ListBox_EN.Items56"), resources.GetString("ListBox_EN.Items57"), resources.GetString("ListBox_EN.Items58"), resources.GetString("ListBox_EN.Items59"), resources.GetString("ListBox_EN.Items60"), resources.GetString("ListBox_EN.Items61"), resources.GetString("ListBox_EN.Items62"), resources.GetString("ListBox_EN.Items63"), resources.GetString("ListBox_EN.Items64"), resources.GetString("ListBox_EN.Items65"), resources.GetString("ListBox_EN.Items66"), resources.GetString("ListBox_EN.Items67"), resources.GetString("ListBox_EN.Items68"), resources.GetString("ListBox_EN.Items69"), resources.GetString("ListBox_EN.Items70"), resources.GetString("ListBox_EN.Items71"), resources.GetString("ListBox_EN.Items72"), resources.GetString("ListBox_EN.Items73"), resources.GetString("ListBox_EN.Items74"), resources.GetString("ListBox_EN.Items75"), resources.GetString("ListBox_EN.Items76"), resources.GetString("ListBox_EN.Items77"), resources.GetString("ListBox_EN.Items78"), resources.GetString("ListBox_EN.Items79"), resources.GetString("ListBox_EN.Items80"), resources.GetString("ListBox_EN.Items81"), resources.GetString("ListBox_EN.Items82"), resources.GetString("ListBox_EN.Items83"), resources.GetString("ListBox_EN.Items84"), resources.GetString("ListBox_EN.Items85"), resources.GetString("ListBox_EN.Items86"), resources.GetString("ListBox_EN.Items87"), resources.GetString("ListBox_EN.Items88"), resources.GetString("ListBox_EN.Items89"), resources.GetString("ListBox_EN.Items90"), resources.GetString("ListBox_EN.Items91"), resources.GetString("ListBox_EN.Items92"), resources.GetString("ListBox_EN.Items93"), resources.GetString("ListBox_EN.Items94"), resources.GetString("ListBox_EN.Items95"), resources.GetString("ListBox_EN.Items96"), resources.GetString("ListBox_EN.Items97"), resources.GetString("ListBox_EN.Items98"), resources.GetString("ListBox_EN.Items99"), resources.GetString("ListBox_EN.Items100"), resources.GetString("ListBox_EN.Items101"), resources.GetString("ListBox_EN.Items102"), resources.GetString("ListBox_EN.Items103"), resources.GetString("ListBox_EN.Items104"), resources.GetString("ListBox_EN.Items105"), resources.GetString("ListBox_EN.Items106"), resources.GetString("ListBox_EN.Items107"), resources.GetString("ListBox_EN.Items108"), resources.GetString("ListBox_EN.Items109"), resources.GetString("ListBox_EN.Items110"), resources.GetString("ListBox_EN.Items111"), resources.GetString("ListBox_EN.Items112"), resources.GetString("ListBox_EN.Items113"), resources.GetString("ListBox_EN.Items114"), resources.GetString("ListBox_EN.Items115"), resources.GetString("ListBox_EN.Items116"), resources.GetString("ListBox_EN.Items117"), resources.GetString("ListBox_EN.Items118"), resources.GetString("ListBox_EN.Items119"), resources.GetString("ListBox_EN.Items120"), resources.GetString("ListBox_EN.Items121"), resources.GetString("ListBox_EN.Items122"), resources.GetString("ListBox_EN.Items123"), resources.GetString("ListBox_EN.Items124"), resources.GetString("ListBox_EN.Items125"), resources.GetString("ListBox_EN.Items126"), resources.GetString("ListBox_EN.Items127"), resources.GetString("ListBox_EN.Items128"), resources.GetString("ListBox_EN.Items129"), resources.GetString("ListBox_EN.Items130"), resources.GetString("ListBox_EN.Items131"), resources.GetString("ListBox_EN.Items132"), resources.GetString("ListBox_EN.Items133"), resources.GetString("ListBox_EN.Items134"), resources.GetString("ListBox_EN.Items135"), resources.GetString("ListBox_EN.Items136"), resources.GetString("ListBox_EN.Items137"), resources.GetString("ListBox_EN.Items138")})
        Me.ListBox_EN.Location = New System.Drawing.Point(300, 100)
        Me.ListBox_EN.Name = "ListBox_EN"
        Me.ListBox_EN.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_EN.TabIndex = 21
        Me.ListBox_EN.Visible = False
        '
        'ListBox_FR
        '
        Me.ListBox_FR.FormattingEnabled = True
        Me.ListBox_FR.Items.AddRange(New Object() {resources.GetString("ListBox_EN.Items"), resources.GetString("ListBox_EN.Items1"), resources.GetString("ListBox_EN.Items2"), resources.GetString("ListBox_EN.Items3"), resources.GetString("ListBox_EN.Items4"), resources.GetString("ListBox_EN.Items5"), resources.GetString("ListBox_EN.Items6"), resources.GetString("ListBox_EN.Items7"), resources.GetString("ListBox_EN.Items8"), resources.GetString("ListBox_EN.Items9"), resources.GetString("ListBox_EN.Items10"), resources.GetString("ListBox_EN.Items11"), resources.GetString("ListBox_EN.Items12"), resources.GetString("ListBox_EN.Items13"), resources.GetString("ListBox_EN.Items14"), resources.GetString("ListBox_EN.Items15"), resources.GetString("ListBox_EN.Items16"), resources.GetString("ListBox_EN.Items17"), resources.GetString("ListBox_EN.Items18"), resources.GetString("ListBox_EN.Items19"), resources.GetString("ListBox_EN.Items20"), resources.GetString("ListBox_EN.Items21"), resources.GetString("ListBox_EN.Items22"), resources.GetString("ListBox_EN.Items23"), resources.GetString("ListBox_EN.Items24"), resources.GetString("ListBox_EN.Items25"), resources.GetString("ListBox_EN.Items26"), resources.GetString("ListBox_EN.Items27"), resources.GetString("ListBox_EN.Items28"), resources.GetString("ListBox_EN.Items29"), resources.GetString("ListBox_EN.Items30"), resources.GetString("ListBox_EN.Items31"), resources.GetString("ListBox_EN.Items32"), resources.GetString("ListBox_EN.Items33"), resources.GetString("ListBox_EN.Items34"), resources.GetString("ListBox_EN.Items35"), resources.GetString("ListBox_EN.Items36"), resources.GetString("ListBox_EN.Items37"), resources.GetString("ListBox_EN.Items38"), resources.GetString("ListBox_EN.Items39"), resources.GetString("ListBox_EN.Items40"), resources.GetString("ListBox_EN.Items41"), resources.GetString("ListBox_EN.Items42"), resources.GetString("ListBox_EN.Items43"), resources.GetString("ListBox_EN.Items44"), resources.GetString("ListBox_EN.Items45"), resources.GetString("ListBox_EN.Items46"), resources.GetString("ListBox_EN.Items47"), resources.GetString("ListBox_EN.Items48"), resources.GetString("ListBox_EN.Items49"), resources.GetString("ListBox_EN.Items50"), resources.GetString("ListBox_EN.Items51"), resources.GetString("ListBox_EN.Items52"), resources.GetString("ListBox_EN.Items53"), resources.GetString("ListBox_EN.Items54"), resources.GetString("ListBox_EN.Items55"), resources.GetString("ListBox_EN.Items56"), resources.GetString("ListBox_EN.Items57"), resources.GetString("ListBox_EN.Items58"), resources.GetString("ListBox_EN.Items59"), resources.GetString("ListBox_EN.Items60"), resources.GetString("ListBox_EN.Items61"), resources.GetString("ListBox_EN.Items62"), resources.GetString("ListBox_EN.Items63"), resources.GetString("ListBox_EN.Items64"), resources.GetString("ListBox_EN.Items65"), resources.GetString("ListBox_EN.Items66"), resources.GetString("ListBox_EN.Items67"), resources.GetString("ListBox_EN.Items68"), resources.GetString("ListBox_EN.Items69"), resources.GetString("ListBox_EN.Items70"), resources.GetString("ListBox_EN.Items71"), resources.GetString("ListBox_EN.Items72"), resources.GetString("ListBox_EN.Items73"), resources.GetString("ListBox_EN.Items74"), resources.GetString("ListBox_EN.Items75"), resources.GetString("ListBox_EN.Items76"), resources.GetString("ListBox_EN.Items77"), resources.GetString("ListBox_EN.Items78"), resources.GetString("ListBox_EN.Items79"), resources.GetString("ListBox_EN.Items80"), resources.GetString("ListBox_EN.Items81"), resources.GetString("ListBox_EN.Items82"), resources.GetString("ListBox_EN.Items83"), resources.GetString("ListBox_EN.Items84"), resources.GetString("ListBox_EN.Items85"), resources.GetString("ListBox_EN.Items86"), resources.GetString("ListBox_EN.Items87"), resources.GetString("ListBox_EN.Items88"), resources.GetString("ListBox_EN.Items89"), resources.GetString("ListBox_EN.Items90"), resources.GetString("ListBox_EN.Items91"), resources.GetString("ListBox_EN.Items92"), resources.GetString("ListBox_EN.Items93"), resources.GetString("ListBox_EN.Items94"), resources.GetString("ListBox_EN.Items95"), resources.GetString("ListBox_EN.Items96"), resources.GetString("ListBox_EN.Items97"), resources.GetString("ListBox_EN.Items98"), resources.GetString("ListBox_EN.Items99"), resources.GetString("ListBox_EN.Items100"), resources.GetString("ListBox_EN.Items101"), resources.GetString("ListBox_EN.Items102"), resources.GetString("ListBox_EN.Items103"), resources.GetString("ListBox_EN.Items104"), resources.GetString("ListBox_EN.Items105"), resources.GetString("ListBox_EN.Items106"), resources.GetString("ListBox_EN.Items107"), resources.GetString("ListBox_EN.Items108"), resources.GetString("ListBox_EN.Items109"), resources.GetString("ListBox_EN.Items110"), resources.GetString("ListBox_EN.Items111"), resources.GetString("ListBox_EN.Items112"), resources.GetString("ListBox_EN.Items113"), resources.GetString("ListBox_EN.Items114"), resources.GetString("ListBox_EN.Items115"), resources.GetString("ListBox_EN.Items116"), resources.GetString("ListBox_EN.Items117"), resources.GetString("ListBox_EN.Items118"), resources.GetString("ListBox_EN.Items119"), resources.GetString("ListBox_EN.Items120"), resources.GetString("ListBox_EN.Items121"), resources.GetString("ListBox_EN.Items122"), resources.GetString("ListBox_EN.Items123"), resources.GetString("ListBox_EN.Items124"), resources.GetString("ListBox_EN.Items125"), resources.GetString("ListBox_EN.Items126"), resources.GetString("ListBox_EN.Items127"), resources.GetString("ListBox_EN.Items128"), resources.GetString("ListBox_EN.Items129"), resources.GetString("ListBox_EN.Items130"), resources.GetString("ListBox_EN.Items131"), resources.GetString("ListBox_EN.Items132"), resources.GetString("ListBox_EN.Items133"), resources.GetString("ListBox_EN.Items134"), resources.GetString("ListBox_EN.Items135"), resources.GetString("ListBox_EN.Items136"), resources.GetString("ListBox_EN.Items137"), resources.GetString("ListBox_EN.Items138")})
        Me.ListBox_FR.Location = New System.Drawing.Point(300, 100)
        Me.ListBox_FR.Name = "ListBox_FR"
        Me.ListBox_FR.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_FR.TabIndex = 22
        Me.ListBox_FR.Visible = False
        '
        'ListBox_IT
        '
        Me.ListBox_IT.FormattingEnabled = True
        Me.ListBox_IT.Items.AddRange(New Object() {resources.GetString("ListBox_EN.Items"), resources.GetString("ListBox_EN.Items1"), resources.GetString("ListBox_EN.Items2"), resources.GetString("ListBox_EN.Items3"), resources.GetString("ListBox_EN.Items4"), resources.GetString("ListBox_EN.Items5"), resources.GetString("ListBox_EN.Items6"), resources.GetString("ListBox_EN.Items7"), resources.GetString("ListBox_EN.Items8"), resources.GetString("ListBox_EN.Items9"), resources.GetString("ListBox_EN.Items10"), resources.GetString("ListBox_EN.Items11"), resources.GetString("ListBox_EN.Items12"), resources.GetString("ListBox_EN.Items13"), resources.GetString("ListBox_EN.Items14"), resources.GetString("ListBox_EN.Items15"), resources.GetString("ListBox_EN.Items16"), resources.GetString("ListBox_EN.Items17"), resources.GetString("ListBox_EN.Items18"), resources.GetString("ListBox_EN.Items19"), resources.GetString("ListBox_EN.Items20"), resources.GetString("ListBox_EN.Items21"), resources.GetString("ListBox_EN.Items22"), resources.GetString("ListBox_EN.Items23"), resources.GetString("ListBox_EN.Items24"), resources.GetString("ListBox_EN.Items25"), resources.GetString("ListBox_EN.Items26"), resources.GetString("ListBox_EN.Items27"), resources.GetString("ListBox_EN.Items28"), resources.GetString("ListBox_EN.Items29"), resources.GetString("ListBox_EN.Items30"), resources.GetString("ListBox_EN.Items31"), resources.GetString("ListBox_EN.Items32"), resources.GetString("ListBox_EN.Items33"), resources.GetString("ListBox_EN.Items34"), resources.GetString("ListBox_EN.Items35"), resources.GetString("ListBox_EN.Items36"), resources.GetString("ListBox_EN.Items37"), resources.GetString("ListBox_EN.Items38"), resources.GetString("ListBox_EN.Items39"), resources.GetString("ListBox_EN.Items40"), resources.GetString("ListBox_EN.Items41"), resources.GetString("ListBox_EN.Items42"), resources.GetString("ListBox_EN.Items43"), resources.GetString("ListBox_EN.Items44"), resources.GetString("ListBox_EN.Items45"), resources.GetString("ListBox_EN.Items46"), resources.GetString("ListBox_EN.Items47"), resources.GetString("ListBox_EN.Items48"), resources.GetString("ListBox_EN.Items49"), resources.GetString("ListBox_EN.Items50"), resources.GetString("ListBox_EN.Items51"), resources.GetString("ListBox_EN.Items52"), resources.GetString("ListBox_EN.Items53"), resources.GetString("ListBox_EN.Items54"), resources.GetString("ListBox_EN.Items55"), resources.GetString("ListBox_EN.Items56"), resources.GetString("ListBox_EN.Items57"), resources.GetString("ListBox_EN.Items58"), resources.GetString("ListBox_EN.Items59"), resources.GetString("ListBox_EN.Items60"), resources.GetString("ListBox_EN.Items61"), resources.GetString("ListBox_EN.Items62"), resources.GetString("ListBox_EN.Items63"), resources.GetString("ListBox_EN.Items64"), resources.GetString("ListBox_EN.Items65"), resources.GetString("ListBox_EN.Items66"), resources.GetString("ListBox_EN.Items67"), resources.GetString("ListBox_EN.Items68"), resources.GetString("ListBox_EN.Items69"), resources.GetString("ListBox_EN.Items70"), resources.GetString("ListBox_EN.Items71"), resources.GetString("ListBox_EN.Items72"), resources.GetString("ListBox_EN.Items73"), resources.GetString("ListBox_EN.Items74"), resources.GetString("ListBox_EN.Items75"), resources.GetString("ListBox_EN.Items76"), resources.GetString("ListBox_EN.Items77"), resources.GetString("ListBox_EN.Items78"), resources.GetString("ListBox_EN.Items79"), resources.GetString("ListBox_EN.Items80"), resources.GetString("ListBox_EN.Items81"), resources.GetString("ListBox_EN.Items82"), resources.GetString("ListBox_EN.Items83"), resources.GetString("ListBox_EN.Items84"), resources.GetString("ListBox_EN.Items85"), resources.GetString("ListBox_EN.Items86"), resources.GetString("ListBox_EN.Items87"), resources.GetString("ListBox_EN.Items88"), resources.GetString("ListBox_EN.Items89"), resources.GetString("ListBox_EN.Items90"), resources.GetString("ListBox_EN.Items91"), resources.GetString("ListBox_EN.Items92"), resources.GetString("ListBox_EN.Items93"), resources.GetString("ListBox_EN.Items94"), resources.GetString("ListBox_EN.Items95"), resources.GetString("ListBox_EN.Items96"), resources.GetString("ListBox_EN.Items97"), resources.GetString("ListBox_EN.Items98"), resources.GetString("ListBox_EN.Items99"), resources.GetString("ListBox_EN.Items100"), resources.GetString("ListBox_EN.Items101"), resources.GetString("ListBox_EN.Items102"), resources.GetString("ListBox_EN.Items103"), resources.GetString("ListBox_EN.Items104"), resources.GetString("ListBox_EN.Items105"), resources.GetString("ListBox_EN.Items106"), resources.GetString("ListBox_EN.Items107"), resources.GetString("ListBox_EN.Items108"), resources.GetString("ListBox_EN.Items109"), resources.GetString("ListBox_EN.Items110"), resources.GetString("ListBox_EN.Items111"), resources.GetString("ListBox_EN.Items112"), resources.GetString("ListBox_EN.Items113"), resources.GetString("ListBox_EN.Items114"), resources.GetString("ListBox_EN.Items115"), resources.GetString("ListBox_EN.Items116"), resources.GetString("ListBox_EN.Items117"), resources.GetString("ListBox_EN.Items118"), resources.GetString("ListBox_EN.Items119"), resources.GetString("ListBox_EN.Items120"), resources.GetString("ListBox_EN.Items121"), resources.GetString("ListBox_EN.Items122"), resources.GetString("ListBox_EN.Items123"), resources.GetString("ListBox_EN.Items124"), resources.GetString("ListBox_EN.Items125"), resources.GetString("ListBox_EN.Items126"), resources.GetString("ListBox_EN.Items127"), resources.GetString("ListBox_EN.Items128"), resources.GetString("ListBox_EN.Items129"), resources.GetString("ListBox_EN.Items130"), resources.GetString("ListBox_EN.Items131"), resources.GetString("ListBox_EN.Items132"), resources.GetString("ListBox_EN.Items133"), resources.GetString("ListBox_EN.Items134"), resources.GetString("ListBox_EN.Items135"), resources.GetString("ListBox_EN.Items136"), resources.GetString("ListBox_EN.Items137"), resources.GetString("ListBox_EN.Items138")})
        Me.ListBox_IT.Location = New System.Drawing.Point(300, 100)
        Me.ListBox_IT.Name = "ListBox_IT"
        Me.ListBox_IT.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_IT.TabIndex = 23
        Me.ListBox_IT.Visible = False
        '
        'ListBox_ES
        '
        Me.ListBox_ES.FormattingEnabled = True
        Me.ListBox_ES.Items.AddRange(New Object() {resources.GetString("ListBox_EN.Items"), resources.GetString("ListBox_EN.Items1"), resources.GetString("ListBox_EN.Items2"), resources.GetString("ListBox_EN.Items3"), resources.GetString("ListBox_EN.Items4"), resources.GetString("ListBox_EN.Items5"), resources.GetString("ListBox_EN.Items6"), resources.GetString("ListBox_EN.Items7"), resources.GetString("ListBox_EN.Items8"), resources.GetString("ListBox_EN.Items9"), resources.GetString("ListBox_EN.Items10"), resources.GetString("ListBox_EN.Items11"), resources.GetString("ListBox_EN.Items12"), resources.GetString("ListBox_EN.Items13"), resources.GetString("ListBox_EN.Items14"), resources.GetString("ListBox_EN.Items15"), resources.GetString("ListBox_EN.Items16"), resources.GetString("ListBox_EN.Items17"), resources.GetString("ListBox_EN.Items18"), resources.GetString("ListBox_EN.Items19"), resources.GetString("ListBox_EN.Items20"), resources.GetString("ListBox_EN.Items21"), resources.GetString("ListBox_EN.Items22"), resources.GetString("ListBox_EN.Items23"), resources.GetString("ListBox_EN.Items24"), resources.GetString("ListBox_EN.Items25"), resources.GetString("ListBox_EN.Items26"), resources.GetString("ListBox_EN.Items27"), resources.GetString("ListBox_EN.Items28"), resources.GetString("ListBox_EN.Items29"), resources.GetString("ListBox_EN.Items30"), resources.GetString("ListBox_EN.Items31"), resources.GetString("ListBox_EN.Items32"), resources.GetString("ListBox_EN.Items33"), resources.GetString("ListBox_EN.Items34"), resources.GetString("ListBox_EN.Items35"), resources.GetString("ListBox_EN.Items36"), resources.GetString("ListBox_EN.Items37"), resources.GetString("ListBox_EN.Items38"), resources.GetString("ListBox_EN.Items39"), resources.GetString("ListBox_EN.Items40"), resources.GetString("ListBox_EN.Items41"), resources.GetString("ListBox_EN.Items42"), resources.GetString("ListBox_EN.Items43"), resources.GetString("ListBox_EN.Items44"), resources.GetString("ListBox_EN.Items45"), resources.GetString("ListBox_EN.Items46"), resources.GetString("ListBox_EN.Items47"), resources.GetString("ListBox_EN.Items48"), resources.GetString("ListBox_EN.Items49"), resources.GetString("ListBox_EN.Items50"), resources.GetString("ListBox_EN.Items51"), resources.GetString("ListBox_EN.Items52"), resources.GetString("ListBox_EN.Items53"), resources.GetString("ListBox_EN.Items54"), resources.GetString("ListBox_EN.Items55"), resources.GetString("ListBox_EN.Items56"), resources.GetString("ListBox_EN.Items57"), resources.GetString("ListBox_EN.Items58"), resources.GetString("ListBox_EN.Items59"), resources.GetString("ListBox_EN.Items60"), resources.GetString("ListBox_EN.Items61"), resources.GetString("ListBox_EN.Items62"), resources.GetString("ListBox_EN.Items63"), resources.GetString("ListBox_EN.Items64"), resources.GetString("ListBox_EN.Items65"), resources.GetString("ListBox_EN.Items66"), resources.GetString("ListBox_EN.Items67"), resources.GetString("ListBox_EN.Items68"), resources.GetString("ListBox_EN.Items69"), resources.GetString("ListBox_EN.Items70"), resources.GetString("ListBox_EN.Items71"), resources.GetString("ListBox_EN.Items72"), resources.GetString("ListBox_EN.Items73"), resources.GetString("ListBox_EN.Items74"), resources.GetString("ListBox_EN.Items75"), resources.GetString("ListBox_EN.Items76"), resources.GetString("ListBox_EN.Items77"), resources.GetString("ListBox_EN.Items78"), resources.GetString("ListBox_EN.Items79"), resources.GetString("ListBox_EN.Items80"), resources.GetString("ListBox_EN.Items81"), resources.GetString("ListBox_EN.Items82"), resources.GetString("ListBox_EN.Items83"), resources.GetString("ListBox_EN.Items84"), resources.GetString("ListBox_EN.Items85"), resources.GetString("ListBox_EN.Items86"), resources.GetString("ListBox_EN.Items87"), resources.GetString("ListBox_EN.Items88"), resources.GetString("ListBox_EN.Items89"), resources.GetString("ListBox_EN.Items90"), resources.GetString("ListBox_EN.Items91"), resources.GetString("ListBox_EN.Items92"), resources.GetString("ListBox_EN.Items93"), resources.GetString("ListBox_EN.Items94"), resources.GetString("ListBox_EN.Items95"), resources.GetString("ListBox_EN.Items96"), resources.GetString("ListBox_EN.Items97"), resources.GetString("ListBox_EN.Items98"), resources.GetString("ListBox_EN.Items99"), resources.GetString("ListBox_EN.Items100"), resources.GetString("ListBox_EN.Items101"), resources.GetString("ListBox_EN.Items102"), resources.GetString("ListBox_EN.Items103"), resources.GetString("ListBox_EN.Items104"), resources.GetString("ListBox_EN.Items105"), resources.GetString("ListBox_EN.Items106"), resources.GetString("ListBox_EN.Items107"), resources.GetString("ListBox_EN.Items108"), resources.GetString("ListBox_EN.Items109"), resources.GetString("ListBox_EN.Items110"), resources.GetString("ListBox_EN.Items111"), resources.GetString("ListBox_EN.Items112"), resources.GetString("ListBox_EN.Items113"), resources.GetString("ListBox_EN.Items114"), resources.GetString("ListBox_EN.Items115"), resources.GetString("ListBox_EN.Items116"), resources.GetString("ListBox_EN.Items117"), resources.GetString("ListBox_EN.Items118"), resources.GetString("ListBox_EN.Items119"), resources.GetString("ListBox_EN.Items120"), resources.GetString("ListBox_EN.Items121"), resources.GetString("ListBox_EN.Items122"), resources.GetString("ListBox_EN.Items123"), resources.GetString("ListBox_EN.Items124"), resources.GetString("ListBox_EN.Items125"), resources.GetString("ListBox_EN.Items126"), resources.GetString("ListBox_EN.Items127"), resources.GetString("ListBox_EN.Items128"), resources.GetString("ListBox_EN.Items129"), resources.GetString("ListBox_EN.Items130"), resources.GetString("ListBox_EN.Items131"), resources.GetString("ListBox_EN.Items132"), resources.GetString("ListBox_EN.Items133"), resources.GetString("ListBox_EN.Items134"), resources.GetString("ListBox_EN.Items135"), resources.GetString("ListBox_EN.Items136"), resources.GetString("ListBox_EN.Items137"), resources.GetString("ListBox_EN.Items138")})
        Me.ListBox_ES.Location = New System.Drawing.Point(300, 100)
        Me.ListBox_ES.Name = "ListBox_ES"
        Me.ListBox_ES.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_ES.TabIndex = 24
        Me.ListBox_ES.Visible = False
        '
        'ListBox_DE
        '
        Me.ListBox_DE.FormattingEnabled = True
        Me.ListBox_DE.Items.AddRange(New Object() {resources.GetString("ListBox_EN.Items"), resources.GetString("ListBox_EN.Items1"), resources.GetString("ListBox_EN.Items2"), resources.GetString("ListBox_EN.Items3"), resources.GetString("ListBox_EN.Items4"), resources.GetString("ListBox_EN.Items5"), resources.GetString("ListBox_EN.Items6"), resources.GetString("ListBox_EN.Items7"), resources.GetString("ListBox_EN.Items8"), resources.GetString("ListBox_EN.Items9"), resources.GetString("ListBox_EN.Items10"), resources.GetString("ListBox_EN.Items11"), resources.GetString("ListBox_EN.Items12"), resources.GetString("ListBox_EN.Items13"), resources.GetString("ListBox_EN.Items14"), resources.GetString("ListBox_EN.Items15"), resources.GetString("ListBox_EN.Items16"), resources.GetString("ListBox_EN.Items17"), resources.GetString("ListBox_EN.Items18"), resources.GetString("ListBox_EN.Items19"), resources.GetString("ListBox_EN.Items20"), resources.GetString("ListBox_EN.Items21"), resources.GetString("ListBox_EN.Items22"), resources.GetString("ListBox_EN.Items23"), resources.GetString("ListBox_EN.Items24"), resources.GetString("ListBox_EN.Items25"), resources.GetString("ListBox_EN.Items26"), resources.GetString("ListBox_EN.Items27"), resources.GetString("ListBox_EN.Items28"), resources.GetString("ListBox_EN.Items29"), resources.GetString("ListBox_EN.Items30"), resources.GetString("ListBox_EN.Items31"), resources.GetString("ListBox_EN.Items32"), resources.GetString("ListBox_EN.Items33"), resources.GetString("ListBox_EN.Items34"), resources.GetString("ListBox_EN.Items35"), resources.GetString("ListBox_EN.Items36"), resources.GetString("ListBox_EN.Items37"), resources.GetString("ListBox_EN.Items38"), resources.GetString("ListBox_EN.Items39"), resources.GetString("ListBox_EN.Items40"), resources.GetString("ListBox_EN.Items41"), resources.GetString("ListBox_EN.Items42"), resources.GetString("ListBox_EN.Items43"), resources.GetString("ListBox_EN.Items44"), resources.GetString("ListBox_EN.Items45"), resources.GetString("ListBox_EN.Items46"), resources.GetString("ListBox_EN.Items47"), resources.GetString("ListBox_EN.Items48"), resources.GetString("ListBox_EN.Items49"), resources.GetString("ListBox_EN.Items50"), resources.GetString("ListBox_EN.Items51"), resources.GetString("ListBox_EN.Items52"), resources.GetString("ListBox_EN.Items53"), resources.GetString("ListBox_EN.Items54"), resources.GetString("ListBox_EN.Items55"), resources.GetString("ListBox_EN.Items56"), resources.GetString("ListBox_EN.Items57"), resources.GetString("ListBox_EN.Items58"), resources.GetString("ListBox_EN.Items59"), resources.GetString("ListBox_EN.Items60"), resources.GetString("ListBox_EN.Items61"), resources.GetString("ListBox_EN.Items62"), resources.GetString("ListBox_EN.Items63"), resources.GetString("ListBox_EN.Items64"), resources.GetString("ListBox_EN.Items65"), resources.GetString("ListBox_EN.Items66"), resources.GetString("ListBox_EN.Items67"), resources.GetString("ListBox_EN.Items68"), resources.GetString("ListBox_EN.Items69"), resources.GetString("ListBox_EN.Items70"), resources.GetString("ListBox_EN.Items71"), resources.GetString("ListBox_EN.Items72"), resources.GetString("ListBox_EN.Items73"), resources.GetString("ListBox_EN.Items74"), resources.GetString("ListBox_EN.Items75"), resources.GetString("ListBox_EN.Items76"), resources.GetString("ListBox_EN.Items77"), resources.GetString("ListBox_EN.Items78"), resources.GetString("ListBox_EN.Items79"), resources.GetString("ListBox_EN.Items80"), resources.GetString("ListBox_EN.Items81"), resources.GetString("ListBox_EN.Items82"), resources.GetString("ListBox_EN.Items83"), resources.GetString("ListBox_EN.Items84"), resources.GetString("ListBox_EN.Items85"), resources.GetString("ListBox_EN.Items86"), resources.GetString("ListBox_EN.Items87"), resources.GetString("ListBox_EN.Items88"), resources.GetString("ListBox_EN.Items89"), resources.GetString("ListBox_EN.Items90"), resources.GetString("ListBox_EN.Items91"), resources.GetString("ListBox_EN.Items92"), resources.GetString("ListBox_EN.Items93"), resources.GetString("ListBox_EN.Items94"), resources.GetString("ListBox_EN.Items95"), resources.GetString("ListBox_EN.Items96"), resources.GetString("ListBox_EN.Items97"), resources.GetString("ListBox_EN.Items98"), resources.GetString("ListBox_EN.Items99"), resources.GetString("ListBox_EN.Items100"), resources.GetString("ListBox_EN.Items101"), resources.GetString("ListBox_EN.Items102"), resources.GetString("ListBox_EN.Items103"), resources.GetString("ListBox_EN.Items104"), resources.GetString("ListBox_EN.Items105"), resources.GetString("ListBox_EN.Items106"), resources.GetString("ListBox_EN.Items107"), resources.GetString("ListBox_EN.Items108"), resources.GetString("ListBox_EN.Items109"), resources.GetString("ListBox_EN.Items110"), resources.GetString("ListBox_EN.Items111"), resources.GetString("ListBox_EN.Items112"), resources.GetString("ListBox_EN.Items113"), resources.GetString("ListBox_EN.Items114"), resources.GetString("ListBox_EN.Items115"), resources.GetString("ListBox_EN.Items116"), resources.GetString("ListBox_EN.Items117"), resources.GetString("ListBox_EN.Items118"), resources.GetString("ListBox_EN.Items119"), resources.GetString("ListBox_EN.Items120"), resources.GetString("ListBox_EN.Items121"), resources.GetString("ListBox_EN.Items122"), resources.GetString("ListBox_EN.Items123"), resources.GetString("ListBox_EN.Items124"), resources.GetString("ListBox_EN.Items125"), resources.GetString("ListBox_EN.Items126"), resources.GetString("ListBox_EN.Items127"), resources.GetString("ListBox_EN.Items128"), resources.GetString("ListBox_EN.Items129"), resources.GetString("ListBox_EN.Items130"), resources.GetString("ListBox_EN.Items131"), resources.GetString("ListBox_EN.Items132"), resources.GetString("ListBox_EN.Items133"), resources.GetString("ListBox_EN.Items134"), resources.GetString("ListBox_EN.Items135"), resources.GetString("ListBox_EN.Items136"), resources.GetString("ListBox_EN.Items137"), resources.GetString("ListBox_EN.Items138")})
        Me.ListBox_DE.Location = New System.Drawing.Point(300, 100)
        Me.ListBox_DE.Name = "ListBox_DE"
        Me.ListBox_DE.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_DE.TabIndex = 25
        Me.ListBox_DE.Visible = False
        '
        'Timer_VolWindow
        '
        Me.Timer_VolWindow.Interval = 500
        '
        'Timer_HelpClosed
        '
        Me.Timer_HelpClosed.Enabled = True
        Me.Timer_HelpClosed.Interval = 500
        '
        'Process_VolWindow
        '
        Me.Process_VolWindow.StartInfo.Domain = ""
        Me.Process_VolWindow.StartInfo.LoadUserProfile = False
        Me.Process_VolWindow.StartInfo.Password = Nothing
        Me.Process_VolWindow.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_VolWindow.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_VolWindow.StartInfo.UseShellExecute = False
        Me.Process_VolWindow.StartInfo.UserName = ""
        Me.Process_VolWindow.SynchronizingObject = Me
        '
        'Volume_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.Add(Me.ListBox_DE)
        Me.Controls.Add(Me.ListBox_ES)
        Me.Controls.Add(Me.ListBox_IT)
        Me.Controls.Add(Me.ListBox_FR)
        Me.Controls.Add(Me.ListBox_EN)
        Me.Controls.Add(Me.Label_Test)
        Me.Controls.Add(Me.Button_Continue)
        Me.Controls.Add(Me.CheckBox_Test)
        Me.Controls.Add(Me.TrackBar_Test)
        Me.Controls.Add(Me.Label_Test_Instruction)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Label_Primary)
        Me.Controls.Add(Me.Label_Instructions)
        Me.Controls.Add(Me.Button_Fail)
        Me.Controls.Add(Me.Button_Examples)
        Me.Controls.Add(Me.Label_DeviceToSelect)
        Me.Controls.Add(Me.ListBox_DestLines)
        Me.Controls.Add(Me.Label_Box2)
        Me.Controls.Add(Me.ListBox_Mixers)
        Me.Controls.Add(Me.Label_Box1)
        Me.Controls.Add(Me.Label_RecordingInstructions)
        Me.Controls.Add(Me.Button_Quit)
        Me.Controls.Add(Me.Button_Skip)
        Me.Controls.Add(Me.Label_Instructions2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(15, 30)
        Me.MaximizeBox = False
        Me.Name = "Volume_Setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Audio setup"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Test, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Instructions2 As System.Windows.Forms.Label
    Friend WithEvents Button_Skip As System.Windows.Forms.Button
    Friend WithEvents Button_Quit As System.Windows.Forms.Button
    Friend WithEvents Label_RecordingInstructions As System.Windows.Forms.Label
    Friend WithEvents Label_Box1 As System.Windows.Forms.Label
    Friend WithEvents ListBox_Mixers As System.Windows.Forms.ListBox
    Friend WithEvents Label_Box2 As System.Windows.Forms.Label
    Friend WithEvents ListBox_DestLines As System.Windows.Forms.ListBox
    Friend WithEvents Label_DeviceToSelect As System.Windows.Forms.Label
    Friend WithEvents Button_Examples As System.Windows.Forms.Button
    Friend WithEvents Button_Fail As System.Windows.Forms.Button
    Friend WithEvents Label_Instructions As System.Windows.Forms.Label
    Friend WithEvents Label_Primary As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Test_Instruction As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Test As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBox_Test As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Continue As System.Windows.Forms.Button
    Friend WithEvents Label_Test As System.Windows.Forms.Label
    Friend WithEvents ListBox_EN As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_FR As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_IT As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_ES As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_DE As System.Windows.Forms.ListBox
    Friend WithEvents Timer_VolWindow As System.Windows.Forms.Timer
    Friend WithEvents Timer_HelpClosed As System.Windows.Forms.Timer
    Friend WithEvents Process_VolWindow As System.Diagnostics.Process
End Class
