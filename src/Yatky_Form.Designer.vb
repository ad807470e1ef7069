<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yatky_Form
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Y5N1 = New System.Windows.Forms.Label()
        Me.Y5S1 = New System.Windows.Forms.Label()
        Me.Y5D1 = New System.Windows.Forms.Label()
        Me.Y5N2 = New System.Windows.Forms.Label()
        Me.Y5S2 = New System.Windows.Forms.Label()
        Me.Y5D2 = New System.Windows.Forms.Label()
        Me.Y5N3 = New System.Windows.Forms.Label()
        Me.Y5S3 = New System.Windows.Forms.Label()
        Me.Y5D3 = New System.Windows.Forms.Label()
        Me.Y5N4 = New System.Windows.Forms.Label()
        Me.Y5S4 = New System.Windows.Forms.Label()
        Me.Y5D4 = New System.Windows.Forms.Label()
        Me.Y5N5 = New System.Windows.Forms.Label()
        Me.Y5S5 = New System.Windows.Forms.Label()
        Me.Y5D5 = New System.Windows.Forms.Label()
        Me.Y5N6 = New System.Windows.Forms.Label()
        Me.Y5S6 = New System.Windows.Forms.Label()
        Me.Y5D6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Y6N1 = New System.Windows.Forms.Label()
        Me.Y6S1 = New System.Windows.Forms.Label()
        Me.Y6D1 = New System.Windows.Forms.Label()
        Me.Y6N2 = New System.Windows.Forms.Label()
        Me.Y6S2 = New System.Windows.Forms.Label()
        Me.Y6D2 = New System.Windows.Forms.Label()
        Me.Y6N3 = New System.Windows.Forms.Label()
        Me.Y6S3 = New System.Windows.Forms.Label()
        Me.Y6D3 = New System.Windows.Forms.Label()
        Me.Y6N4 = New System.Windows.Forms.Label()
        Me.Y6S4 = New System.Windows.Forms.Label()
        Me.Y6D4 = New System.Windows.Forms.Label()
        Me.Y6N5 = New System.Windows.Forms.Label()
        Me.Y6S5 = New System.Windows.Forms.Label()
        Me.Y6D5 = New System.Windows.Forms.Label()
        Me.Y6N6 = New System.Windows.Forms.Label()
        Me.Y6S6 = New System.Windows.Forms.Label()
        Me.Y6D6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Y10N1 = New System.Windows.Forms.Label()
        Me.Y10S1 = New System.Windows.Forms.Label()
        Me.Y10D1 = New System.Windows.Forms.Label()
        Me.Y10N2 = New System.Windows.Forms.Label()
        Me.Y10S2 = New System.Windows.Forms.Label()
        Me.Y10D2 = New System.Windows.Forms.Label()
        Me.Y10N3 = New System.Windows.Forms.Label()
        Me.Y10S3 = New System.Windows.Forms.Label()
        Me.Y10D3 = New System.Windows.Forms.Label()
        Me.Y10N4 = New System.Windows.Forms.Label()
        Me.Y10S4 = New System.Windows.Forms.Label()
        Me.Y10D4 = New System.Windows.Forms.Label()
        Me.Y10N5 = New System.Windows.Forms.Label()
        Me.Y10S5 = New System.Windows.Forms.Label()
        Me.Y10D5 = New System.Windows.Forms.Label()
        Me.Y10N6 = New System.Windows.Forms.Label()
        Me.Y10S6 = New System.Windows.Forms.Label()
        Me.Y10D6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Y12N1 = New System.Windows.Forms.Label()
        Me.Y12S1 = New System.Windows.Forms.Label()
        Me.Y12D1 = New System.Windows.Forms.Label()
        Me.Y12N2 = New System.Windows.Forms.Label()
        Me.Y12S2 = New System.Windows.Forms.Label()
        Me.Y12D2 = New System.Windows.Forms.Label()
        Me.Y12N3 = New System.Windows.Forms.Label()
        Me.Y12S3 = New System.Windows.Forms.Label()
        Me.Y12D3 = New System.Windows.Forms.Label()
        Me.Y12N4 = New System.Windows.Forms.Label()
        Me.Y12S4 = New System.Windows.Forms.Label()
        Me.Y12D4 = New System.Windows.Forms.Label()
        Me.Y12N5 = New System.Windows.Forms.Label()
        Me.Y12S5 = New System.Windows.Forms.Label()
        Me.Y12D5 = New System.Windows.Forms.Label()
        Me.Y12N6 = New System.Windows.Forms.Label()
        Me.Y12S6 = New System.Windows.Forms.Label()
        Me.Y12D6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(410, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Yatky - 5 Dice Game"
        '
        'Y5N1
        '
        Me.Y5N1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N1.Location = New System.Drawing.Point(12, 42)
        Me.Y5N1.Name = "Y5N1"
        Me.Y5N1.Size = New System.Drawing.Size(170, 24)
        Me.Y5N1.TabIndex = 1
        Me.Y5N1.Text = Global.ValvoRo.My.MySettings.Default.Y5N1
        '
        'Y5S1
        '
        Me.Y5S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S1.Location = New System.Drawing.Point(188, 42)
        Me.Y5S1.Name = "Y5S1"
        Me.Y5S1.Size = New System.Drawing.Size(80, 24)
        Me.Y5S1.TabIndex = 2
        Me.Y5S1.Text = Global.ValvoRo.My.MySettings.Default.Y5S1
        '
        'Y5D1
        '
        Me.Y5D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D1.Location = New System.Drawing.Point(274, 42)
        Me.Y5D1.Name = "Y5D1"
        Me.Y5D1.Size = New System.Drawing.Size(150, 24)
        Me.Y5D1.TabIndex = 3
        Me.Y5D1.Text = Global.ValvoRo.My.MySettings.Default.Y5D1
        '
        'Y5N2
        '
        Me.Y5N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N2.Location = New System.Drawing.Point(12, 72)
        Me.Y5N2.Name = "Y5N2"
        Me.Y5N2.Size = New System.Drawing.Size(170, 24)
        Me.Y5N2.TabIndex = 4
        Me.Y5N2.Text = Global.ValvoRo.My.MySettings.Default.Y5N2
        '
        'Y5S2
        '
        Me.Y5S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S2.Location = New System.Drawing.Point(188, 72)
        Me.Y5S2.Name = "Y5S2"
        Me.Y5S2.Size = New System.Drawing.Size(80, 24)
        Me.Y5S2.TabIndex = 5
        Me.Y5S2.Text = Global.ValvoRo.My.MySettings.Default.Y5S2
        '
        'Y5D2
        '
        Me.Y5D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D2.Location = New System.Drawing.Point(274, 72)
        Me.Y5D2.Name = "Y5D2"
        Me.Y5D2.Size = New System.Drawing.Size(150, 24)
        Me.Y5D2.TabIndex = 6
        Me.Y5D2.Text = Global.ValvoRo.My.MySettings.Default.Y5D2
        '
        'Y5N3
        '
        Me.Y5N3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N3.Location = New System.Drawing.Point(12, 102)
        Me.Y5N3.Name = "Y5N3"
        Me.Y5N3.Size = New System.Drawing.Size(170, 24)
        Me.Y5N3.TabIndex = 7
        Me.Y5N3.Text = Global.ValvoRo.My.MySettings.Default.Y5N3
        '
        'Y5S3
        '
        Me.Y5S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S3.Location = New System.Drawing.Point(188, 102)
        Me.Y5S3.Name = "Y5S3"
        Me.Y5S3.Size = New System.Drawing.Size(80, 24)
        Me.Y5S3.TabIndex = 8
        Me.Y5S3.Text = Global.ValvoRo.My.MySettings.Default.Y5S3
        '
        'Y5D3
        '
        Me.Y5D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D3.Location = New System.Drawing.Point(274, 102)
        Me.Y5D3.Name = "Y5D3"
        Me.Y5D3.Size = New System.Drawing.Size(150, 24)
        Me.Y5D3.TabIndex = 9
        Me.Y5D3.Text = Global.ValvoRo.My.MySettings.Default.Y5D3
        '
        'Y5N4
        '
        Me.Y5N4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N4.Location = New System.Drawing.Point(12, 132)
        Me.Y5N4.Name = "Y5N4"
        Me.Y5N4.Size = New System.Drawing.Size(170, 24)
        Me.Y5N4.TabIndex = 10
        Me.Y5N4.Text = Global.ValvoRo.My.MySettings.Default.Y5N4
        '
        'Y5S4
        '
        Me.Y5S4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S4.Location = New System.Drawing.Point(188, 132)
        Me.Y5S4.Name = "Y5S4"
        Me.Y5S4.Size = New System.Drawing.Size(80, 24)
        Me.Y5S4.TabIndex = 11
        Me.Y5S4.Text = Global.ValvoRo.My.MySettings.Default.Y5S4
        '
        'Y5D4
        '
        Me.Y5D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D4.Location = New System.Drawing.Point(274, 132)
        Me.Y5D4.Name = "Y5D4"
        Me.Y5D4.Size = New System.Drawing.Size(150, 24)
        Me.Y5D4.TabIndex = 12
        Me.Y5D4.Text = Global.ValvoRo.My.MySettings.Default.Y5D4
        '
        'Y5N5
        '
        Me.Y5N5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N5.Location = New System.Drawing.Point(12, 162)
        Me.Y5N5.Name = "Y5N5"
        Me.Y5N5.Size = New System.Drawing.Size(170, 24)
        Me.Y5N5.TabIndex = 13
        Me.Y5N5.Text = Global.ValvoRo.My.MySettings.Default.Y5N5
        '
        'Y5S5
        '
        Me.Y5S5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S5.Location = New System.Drawing.Point(188, 162)
        Me.Y5S5.Name = "Y5S5"
        Me.Y5S5.Size = New System.Drawing.Size(80, 24)
        Me.Y5S5.TabIndex = 14
        Me.Y5S5.Text = Global.ValvoRo.My.MySettings.Default.Y5S5
        '
        'Y5D5
        '
        Me.Y5D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D5.Location = New System.Drawing.Point(274, 162)
        Me.Y5D5.Name = "Y5D5"
        Me.Y5D5.Size = New System.Drawing.Size(150, 24)
        Me.Y5D5.TabIndex = 15
        Me.Y5D5.Text = Global.ValvoRo.My.MySettings.Default.Y5D5
        '
        'Y5N6
        '
        Me.Y5N6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5N6.Location = New System.Drawing.Point(12, 192)
        Me.Y5N6.Name = "Y5N6"
        Me.Y5N6.Size = New System.Drawing.Size(170, 24)
        Me.Y5N6.TabIndex = 16
        Me.Y5N6.Text = Global.ValvoRo.My.MySettings.Default.Y5N6
        '
        'Y5S6
        '
        Me.Y5S6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5S6.Location = New System.Drawing.Point(188, 192)
        Me.Y5S6.Name = "Y5S6"
        Me.Y5S6.Size = New System.Drawing.Size(80, 24)
        Me.Y5S6.TabIndex = 17
        Me.Y5S6.Text = Global.ValvoRo.My.MySettings.Default.Y5S6
        '
        'Y5D6
        '
        Me.Y5D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y5D6.Location = New System.Drawing.Point(274, 192)
        Me.Y5D6.Name = "Y5D6"
        Me.Y5D6.Size = New System.Drawing.Size(150, 24)
        Me.Y5D6.TabIndex = 18
        Me.Y5D6.Text = Global.ValvoRo.My.MySettings.Default.Y5D6
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(442, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(410, 24)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Yatky - 6 Dice Game"
        '
        'Y6N1
        '
        Me.Y6N1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N1.Location = New System.Drawing.Point(442, 42)
        Me.Y6N1.Name = "Y6N1"
        Me.Y6N1.Size = New System.Drawing.Size(170, 24)
        Me.Y6N1.TabIndex = 20
        Me.Y6N1.Text = Global.ValvoRo.My.MySettings.Default.Y6N1
        '
        'Y6S1
        '
        Me.Y6S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S1.Location = New System.Drawing.Point(618, 42)
        Me.Y6S1.Name = "Y6S1"
        Me.Y6S1.Size = New System.Drawing.Size(80, 24)
        Me.Y6S1.TabIndex = 21
        Me.Y6S1.Text = Global.ValvoRo.My.MySettings.Default.Y6S1
        '
        'Y6D1
        '
        Me.Y6D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D1.Location = New System.Drawing.Point(704, 42)
        Me.Y6D1.Name = "Y6D1"
        Me.Y6D1.Size = New System.Drawing.Size(150, 24)
        Me.Y6D1.TabIndex = 22
        Me.Y6D1.Text = Global.ValvoRo.My.MySettings.Default.Y6D1
        '
        'Y6N2
        '
        Me.Y6N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N2.Location = New System.Drawing.Point(442, 72)
        Me.Y6N2.Name = "Y6N2"
        Me.Y6N2.Size = New System.Drawing.Size(170, 24)
        Me.Y6N2.TabIndex = 23
        Me.Y6N2.Text = Global.ValvoRo.My.MySettings.Default.Y6N2
        '
        'Y6S2
        '
        Me.Y6S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S2.Location = New System.Drawing.Point(618, 72)
        Me.Y6S2.Name = "Y6S2"
        Me.Y6S2.Size = New System.Drawing.Size(80, 24)
        Me.Y6S2.TabIndex = 24
        Me.Y6S2.Text = Global.ValvoRo.My.MySettings.Default.Y6S2
        '
        'Y6D2
        '
        Me.Y6D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D2.Location = New System.Drawing.Point(704, 72)
        Me.Y6D2.Name = "Y6D2"
        Me.Y6D2.Size = New System.Drawing.Size(150, 24)
        Me.Y6D2.TabIndex = 25
        Me.Y6D2.Text = Global.ValvoRo.My.MySettings.Default.Y6D2
        '
        'Y6N3
        '
        Me.Y6N3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N3.Location = New System.Drawing.Point(442, 102)
        Me.Y6N3.Name = "Y6N3"
        Me.Y6N3.Size = New System.Drawing.Size(170, 24)
        Me.Y6N3.TabIndex = 26
        Me.Y6N3.Text = Global.ValvoRo.My.MySettings.Default.Y6N3
        '
        'Y6S3
        '
        Me.Y6S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S3.Location = New System.Drawing.Point(618, 102)
        Me.Y6S3.Name = "Y6S3"
        Me.Y6S3.Size = New System.Drawing.Size(80, 24)
        Me.Y6S3.TabIndex = 27
        Me.Y6S3.Text = Global.ValvoRo.My.MySettings.Default.Y6S3
        '
        'Y6D3
        '
        Me.Y6D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D3.Location = New System.Drawing.Point(704, 102)
        Me.Y6D3.Name = "Y6D3"
        Me.Y6D3.Size = New System.Drawing.Size(150, 24)
        Me.Y6D3.TabIndex = 28
        Me.Y6D3.Text = Global.ValvoRo.My.MySettings.Default.Y6D3
        '
        'Y6N4
        '
        Me.Y6N4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N4.Location = New System.Drawing.Point(442, 132)
        Me.Y6N4.Name = "Y6N4"
        Me.Y6N4.Size = New System.Drawing.Size(170, 24)
        Me.Y6N4.TabIndex = 29
        Me.Y6N4.Text = Global.ValvoRo.My.MySettings.Default.Y6N4
        '
        'Y6S4
        '
        Me.Y6S4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S4.Location = New System.Drawing.Point(618, 132)
        Me.Y6S4.Name = "Y6S4"
        Me.Y6S4.Size = New System.Drawing.Size(80, 24)
        Me.Y6S4.TabIndex = 30
        Me.Y6S4.Text = Global.ValvoRo.My.MySettings.Default.Y6S4
        '
        'Y6D4
        '
        Me.Y6D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D4.Location = New System.Drawing.Point(704, 132)
        Me.Y6D4.Name = "Y6D4"
        Me.Y6D4.Size = New System.Drawing.Size(150, 24)
        Me.Y6D4.TabIndex = 31
        Me.Y6D4.Text = Global.ValvoRo.My.MySettings.Default.Y6D4
        '
        'Y6N5
        '
        Me.Y6N5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N5.Location = New System.Drawing.Point(442, 162)
        Me.Y6N5.Name = "Y6N5"
        Me.Y6N5.Size = New System.Drawing.Size(170, 24)
        Me.Y6N5.TabIndex = 32
        Me.Y6N5.Text = Global.ValvoRo.My.MySettings.Default.Y6N5
        '
        'Y6S5
        '
        Me.Y6S5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S5.Location = New System.Drawing.Point(618, 162)
        Me.Y6S5.Name = "Y6S5"
        Me.Y6S5.Size = New System.Drawing.Size(80, 24)
        Me.Y6S5.TabIndex = 33
        Me.Y6S5.Text = Global.ValvoRo.My.MySettings.Default.Y6S5
        '
        'Y6D5
        '
        Me.Y6D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D5.Location = New System.Drawing.Point(704, 162)
        Me.Y6D5.Name = "Y6D5"
        Me.Y6D5.Size = New System.Drawing.Size(150, 24)
        Me.Y6D5.TabIndex = 34
        Me.Y6D5.Text = Global.ValvoRo.My.MySettings.Default.Y6D5
        '
        'Y6N6
        '
        Me.Y6N6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6N6.Location = New System.Drawing.Point(442, 192)
        Me.Y6N6.Name = "Y6N6"
        Me.Y6N6.Size = New System.Drawing.Size(170, 24)
        Me.Y6N6.TabIndex = 35
        Me.Y6N6.Text = Global.ValvoRo.My.MySettings.Default.Y6N6
        '
        'Y6S6
        '
        Me.Y6S6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6S6.Location = New System.Drawing.Point(618, 192)
        Me.Y6S6.Name = "Y6S6"
        Me.Y6S6.Size = New System.Drawing.Size(80, 24)
        Me.Y6S6.TabIndex = 36
        Me.Y6S6.Text = Global.ValvoRo.My.MySettings.Default.Y6S6
        '
        'Y6D6
        '
        Me.Y6D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y6D6.Location = New System.Drawing.Point(704, 192)
        Me.Y6D6.Name = "Y6D6"
        Me.Y6D6.Size = New System.Drawing.Size(150, 24)
        Me.Y6D6.TabIndex = 37
        Me.Y6D6.Text = Global.ValvoRo.My.MySettings.Default.Y6D6
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(410, 24)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Yatky - 10 Dice Game"
        '
        'Y10N1
        '
        Me.Y10N1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N1.Location = New System.Drawing.Point(12, 272)
        Me.Y10N1.Name = "Y10N1"
        Me.Y10N1.Size = New System.Drawing.Size(170, 24)
        Me.Y10N1.TabIndex = 39
        Me.Y10N1.Text = Global.ValvoRo.My.MySettings.Default.Y10N1
        '
        'Y10S1
        '
        Me.Y10S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S1.Location = New System.Drawing.Point(188, 272)
        Me.Y10S1.Name = "Y10S1"
        Me.Y10S1.Size = New System.Drawing.Size(80, 24)
        Me.Y10S1.TabIndex = 40
        Me.Y10S1.Text = Global.ValvoRo.My.MySettings.Default.Y10S1
        '
        'Y10D1
        '
        Me.Y10D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D1.Location = New System.Drawing.Point(274, 272)
        Me.Y10D1.Name = "Y10D1"
        Me.Y10D1.Size = New System.Drawing.Size(150, 24)
        Me.Y10D1.TabIndex = 41
        Me.Y10D1.Text = Global.ValvoRo.My.MySettings.Default.Y10D1
        '
        'Y10N2
        '
        Me.Y10N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N2.Location = New System.Drawing.Point(12, 302)
        Me.Y10N2.Name = "Y10N2"
        Me.Y10N2.Size = New System.Drawing.Size(170, 24)
        Me.Y10N2.TabIndex = 42
        Me.Y10N2.Text = Global.ValvoRo.My.MySettings.Default.Y10N2
        '
        'Y10S2
        '
        Me.Y10S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S2.Location = New System.Drawing.Point(188, 302)
        Me.Y10S2.Name = "Y10S2"
        Me.Y10S2.Size = New System.Drawing.Size(80, 24)
        Me.Y10S2.TabIndex = 43
        Me.Y10S2.Text = Global.ValvoRo.My.MySettings.Default.Y10S2
        '
        'Y10D2
        '
        Me.Y10D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D2.Location = New System.Drawing.Point(274, 302)
        Me.Y10D2.Name = "Y10D2"
        Me.Y10D2.Size = New System.Drawing.Size(150, 24)
        Me.Y10D2.TabIndex = 44
        Me.Y10D2.Text = Global.ValvoRo.My.MySettings.Default.Y10D2
        '
        'Y10N3
        '
        Me.Y10N3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N3.Location = New System.Drawing.Point(12, 332)
        Me.Y10N3.Name = "Y10N3"
        Me.Y10N3.Size = New System.Drawing.Size(170, 24)
        Me.Y10N3.TabIndex = 45
        Me.Y10N3.Text = Global.ValvoRo.My.MySettings.Default.Y10N3
        '
        'Y10S3
        '
        Me.Y10S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S3.Location = New System.Drawing.Point(188, 332)
        Me.Y10S3.Name = "Y10S3"
        Me.Y10S3.Size = New System.Drawing.Size(80, 24)
        Me.Y10S3.TabIndex = 46
        Me.Y10S3.Text = Global.ValvoRo.My.MySettings.Default.Y10S3
        '
        'Y10D3
        '
        Me.Y10D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D3.Location = New System.Drawing.Point(274, 332)
        Me.Y10D3.Name = "Y10D3"
        Me.Y10D3.Size = New System.Drawing.Size(150, 24)
        Me.Y10D3.TabIndex = 47
        Me.Y10D3.Text = Global.ValvoRo.My.MySettings.Default.Y10D3
        '
        'Y10N4
        '
        Me.Y10N4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N4.Location = New System.Drawing.Point(12, 362)
        Me.Y10N4.Name = "Y10N4"
        Me.Y10N4.Size = New System.Drawing.Size(170, 24)
        Me.Y10N4.TabIndex = 48
        Me.Y10N4.Text = Global.ValvoRo.My.MySettings.Default.Y10N4
        '
        'Y10S4
        '
        Me.Y10S4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S4.Location = New System.Drawing.Point(188, 362)
        Me.Y10S4.Name = "Y10S4"
        Me.Y10S4.Size = New System.Drawing.Size(80, 24)
        Me.Y10S4.TabIndex = 49
        Me.Y10S4.Text = Global.ValvoRo.My.MySettings.Default.Y10S4
        '
        'Y10D4
        '
        Me.Y10D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D4.Location = New System.Drawing.Point(274, 362)
        Me.Y10D4.Name = "Y10D4"
        Me.Y10D4.Size = New System.Drawing.Size(150, 24)
        Me.Y10D4.TabIndex = 50
        Me.Y10D4.Text = Global.ValvoRo.My.MySettings.Default.Y10D4
        '
        'Y10N5
        '
        Me.Y10N5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N5.Location = New System.Drawing.Point(12, 392)
        Me.Y10N5.Name = "Y10N5"
        Me.Y10N5.Size = New System.Drawing.Size(170, 24)
        Me.Y10N5.TabIndex = 51
        Me.Y10N5.Text = Global.ValvoRo.My.MySettings.Default.Y10N5
        '
        'Y10S5
        '
        Me.Y10S5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S5.Location = New System.Drawing.Point(188, 392)
        Me.Y10S5.Name = "Y10S5"
        Me.Y10S5.Size = New System.Drawing.Size(80, 24)
        Me.Y10S5.TabIndex = 52
        Me.Y10S5.Text = Global.ValvoRo.My.MySettings.Default.Y10S5
        '
        'Y10D5
        '
        Me.Y10D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D5.Location = New System.Drawing.Point(274, 392)
        Me.Y10D5.Name = "Y10D5"
        Me.Y10D5.Size = New System.Drawing.Size(150, 24)
        Me.Y10D5.TabIndex = 53
        Me.Y10D5.Text = Global.ValvoRo.My.MySettings.Default.Y10D5
        '
        'Y10N6
        '
        Me.Y10N6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10N6.Location = New System.Drawing.Point(12, 422)
        Me.Y10N6.Name = "Y10N6"
        Me.Y10N6.Size = New System.Drawing.Size(170, 24)
        Me.Y10N6.TabIndex = 54
        Me.Y10N6.Text = Global.ValvoRo.My.MySettings.Default.Y10N6
        '
        'Y10S6
        '
        Me.Y10S6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10S6.Location = New System.Drawing.Point(188, 422)
        Me.Y10S6.Name = "Y10S6"
        Me.Y10S6.Size = New System.Drawing.Size(80, 24)
        Me.Y10S6.TabIndex = 55
        Me.Y10S6.Text = Global.ValvoRo.My.MySettings.Default.Y10S6
        '
        'Y10D6
        '
        Me.Y10D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y10D6.Location = New System.Drawing.Point(274, 422)
        Me.Y10D6.Name = "Y10D6"
        Me.Y10D6.Size = New System.Drawing.Size(150, 24)
        Me.Y10D6.TabIndex = 56
        Me.Y10D6.Text = Global.ValvoRo.My.MySettings.Default.Y10D6
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(442, 242)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(410, 24)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Yatky - 12 Dice Game"
        '
        'Y12N1
        '
        Me.Y12N1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N1.Location = New System.Drawing.Point(442, 272)
        Me.Y12N1.Name = "Y12N1"
        Me.Y12N1.Size = New System.Drawing.Size(170, 24)
        Me.Y12N1.TabIndex = 58
        Me.Y12N1.Text = Global.ValvoRo.My.MySettings.Default.Y12N1
        '
        'Y12S1
        '
        Me.Y12S1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S1.Location = New System.Drawing.Point(618, 272)
        Me.Y12S1.Name = "Y12S1"
        Me.Y12S1.Size = New System.Drawing.Size(80, 24)
        Me.Y12S1.TabIndex = 59
        Me.Y12S1.Text = Global.ValvoRo.My.MySettings.Default.Y12S1
        '
        'Y12D1
        '
        Me.Y12D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D1.Location = New System.Drawing.Point(704, 272)
        Me.Y12D1.Name = "Y12D1"
        Me.Y12D1.Size = New System.Drawing.Size(150, 24)
        Me.Y12D1.TabIndex = 60
        Me.Y12D1.Text = Global.ValvoRo.My.MySettings.Default.Y12D1
        '
        'Y12N2
        '
        Me.Y12N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N2.Location = New System.Drawing.Point(442, 302)
        Me.Y12N2.Name = "Y12N2"
        Me.Y12N2.Size = New System.Drawing.Size(170, 24)
        Me.Y12N2.TabIndex = 61
        Me.Y12N2.Text = Global.ValvoRo.My.MySettings.Default.Y12N2
        '
        'Y12S2
        '
        Me.Y12S2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S2.Location = New System.Drawing.Point(618, 302)
        Me.Y12S2.Name = "Y12S2"
        Me.Y12S2.Size = New System.Drawing.Size(80, 24)
        Me.Y12S2.TabIndex = 62
        Me.Y12S2.Text = Global.ValvoRo.My.MySettings.Default.Y12S2
        '
        'Y12D2
        '
        Me.Y12D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D2.Location = New System.Drawing.Point(704, 302)
        Me.Y12D2.Name = "Y12D2"
        Me.Y12D2.Size = New System.Drawing.Size(150, 24)
        Me.Y12D2.TabIndex = 63
        Me.Y12D2.Text = Global.ValvoRo.My.MySettings.Default.Y12D2
        '
        'Y12N3
        '
        Me.Y12N3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N3.Location = New System.Drawing.Point(442, 332)
        Me.Y12N3.Name = "Y12N3"
        Me.Y12N3.Size = New System.Drawing.Size(170, 24)
        Me.Y12N3.TabIndex = 64
        Me.Y12N3.Text = Global.ValvoRo.My.MySettings.Default.Y12N3
        '
        'Y12S3
        '
        Me.Y12S3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S3.Location = New System.Drawing.Point(618, 332)
        Me.Y12S3.Name = "Y12S3"
        Me.Y12S3.Size = New System.Drawing.Size(80, 24)
        Me.Y12S3.TabIndex = 65
        Me.Y12S3.Text = Global.ValvoRo.My.MySettings.Default.Y12S3
        '
        'Y12D3
        '
        Me.Y12D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D3.Location = New System.Drawing.Point(704, 332)
        Me.Y12D3.Name = "Y12D3"
        Me.Y12D3.Size = New System.Drawing.Size(150, 24)
        Me.Y12D3.TabIndex = 66
        Me.Y12D3.Text = Global.ValvoRo.My.MySettings.Default.Y12D3
        '
        'Y12N4
        '
        Me.Y12N4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N4.Location = New System.Drawing.Point(442, 362)
        Me.Y12N4.Name = "Y12N4"
        Me.Y12N4.Size = New System.Drawing.Size(170, 24)
        Me.Y12N4.TabIndex = 67
        Me.Y12N4.Text = Global.ValvoRo.My.MySettings.Default.Y12N4
        '
        'Y12S4
        '
        Me.Y12S4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S4.Location = New System.Drawing.Point(618, 362)
        Me.Y12S4.Name = "Y12S4"
        Me.Y12S4.Size = New System.Drawing.Size(80, 24)
        Me.Y12S4.TabIndex = 68
        Me.Y12S4.Text = Global.ValvoRo.My.MySettings.Default.Y12S4
        '
        'Y12D4
        '
        Me.Y12D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D4.Location = New System.Drawing.Point(704, 362)
        Me.Y12D4.Name = "Y12D4"
        Me.Y12D4.Size = New System.Drawing.Size(150, 24)
        Me.Y12D4.TabIndex = 69
        Me.Y12D4.Text = Global.ValvoRo.My.MySettings.Default.Y12D4
        '
        'Y12N5
        '
        Me.Y12N5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N5.Location = New System.Drawing.Point(442, 392)
        Me.Y12N5.Name = "Y12N5"
        Me.Y12N5.Size = New System.Drawing.Size(170, 24)
        Me.Y12N5.TabIndex = 70
        Me.Y12N5.Text = Global.ValvoRo.My.MySettings.Default.Y12N5
        '
        'Y12S5
        '
        Me.Y12S5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S5.Location = New System.Drawing.Point(618, 392)
        Me.Y12S5.Name = "Y12S5"
        Me.Y12S5.Size = New System.Drawing.Size(80, 24)
        Me.Y12S5.TabIndex = 71
        Me.Y12S5.Text = Global.ValvoRo.My.MySettings.Default.Y12S5
        '
        'Y12D5
        '
        Me.Y12D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D5.Location = New System.Drawing.Point(704, 392)
        Me.Y12D5.Name = "Y12D5"
        Me.Y12D5.Size = New System.Drawing.Size(150, 24)
        Me.Y12D5.TabIndex = 72
        Me.Y12D5.Text = Global.ValvoRo.My.MySettings.Default.Y12D5
        '
        'Y12N6
        '
        Me.Y12N6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12N6.Location = New System.Drawing.Point(442, 422)
        Me.Y12N6.Name = "Y12N6"
        Me.Y12N6.Size = New System.Drawing.Size(170, 24)
        Me.Y12N6.TabIndex = 73
        Me.Y12N6.Text = Global.ValvoRo.My.MySettings.Default.Y12N6
        '
        'Y12S6
        '
        Me.Y12S6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12S6.Location = New System.Drawing.Point(618, 422)
        Me.Y12S6.Name = "Y12S6"
        Me.Y12S6.Size = New System.Drawing.Size(80, 24)
        Me.Y12S6.TabIndex = 74
        Me.Y12S6.Text = Global.ValvoRo.My.MySettings.Default.Y12S6
        '
        'Y12D6
        '
        Me.Y12D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Y12D6.Location = New System.Drawing.Point(704, 422)
        Me.Y12D6.Name = "Y12D6"
        Me.Y12D6.Size = New System.Drawing.Size(150, 24)
        Me.Y12D6.TabIndex = 75
        Me.Y12D6.Text = Global.ValvoRo.My.MySettings.Default.Y12D6
        '
        'Yatky_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 464)
        Me.Controls.Add(Me.Y12D6)
        Me.Controls.Add(Me.Y12S6)
        Me.Controls.Add(Me.Y12N6)
        Me.Controls.Add(Me.Y12D5)
        Me.Controls.Add(Me.Y12S5)
        Me.Controls.Add(Me.Y12N5)
        Me.Controls.Add(Me.Y12D4)
        Me.Controls.Add(Me.Y12S4)
        Me.Controls.Add(Me.Y12N4)
        Me.Controls.Add(Me.Y12D3)
        Me.Controls.Add(Me.Y12S3)
        Me.Controls.Add(Me.Y12N3)
        Me.Controls.Add(Me.Y12D2)
        Me.Controls.Add(Me.Y12S2)
        Me.Controls.Add(Me.Y12N2)
        Me.Controls.Add(Me.Y12D1)
        Me.Controls.Add(Me.Y12S1)
        Me.Controls.Add(Me.Y12N1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Y10D6)
        Me.Controls.Add(Me.Y10S6)
        Me.Controls.Add(Me.Y10N6)
        Me.Controls.Add(Me.Y10D5)
        Me.Controls.Add(Me.Y10S5)
        Me.Controls.Add(Me.Y10N5)
        Me.Controls.Add(Me.Y10D4)
        Me.Controls.Add(Me.Y10S4)
        Me.Controls.Add(Me.Y10N4)
        Me.Controls.Add(Me.Y10D3)
        Me.Controls.Add(Me.Y10S3)
        Me.Controls.Add(Me.Y10N3)
        Me.Controls.Add(Me.Y10D2)
        Me.Controls.Add(Me.Y10S2)
        Me.Controls.Add(Me.Y10N2)
        Me.Controls.Add(Me.Y10D1)
        Me.Controls.Add(Me.Y10S1)
        Me.Controls.Add(Me.Y10N1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Y6D6)
        Me.Controls.Add(Me.Y6S6)
        Me.Controls.Add(Me.Y6N6)
        Me.Controls.Add(Me.Y6D5)
        Me.Controls.Add(Me.Y6S5)
        Me.Controls.Add(Me.Y6N5)
        Me.Controls.Add(Me.Y6D4)
        Me.Controls.Add(Me.Y6S4)
        Me.Controls.Add(Me.Y6N4)
        Me.Controls.Add(Me.Y6D3)
        Me.Controls.Add(Me.Y6S3)
        Me.Controls.Add(Me.Y6N3)
        Me.Controls.Add(Me.Y6D2)
        Me.Controls.Add(Me.Y6S2)
        Me.Controls.Add(Me.Y6N2)
        Me.Controls.Add(Me.Y6D1)
        Me.Controls.Add(Me.Y6S1)
        Me.Controls.Add(Me.Y6N1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Y5D6)
        Me.Controls.Add(Me.Y5S6)
        Me.Controls.Add(Me.Y5N6)
        Me.Controls.Add(Me.Y5D5)
        Me.Controls.Add(Me.Y5S5)
        Me.Controls.Add(Me.Y5N5)
        Me.Controls.Add(Me.Y5D4)
        Me.Controls.Add(Me.Y5S4)
        Me.Controls.Add(Me.Y5N4)
        Me.Controls.Add(Me.Y5D3)
        Me.Controls.Add(Me.Y5S3)
        Me.Controls.Add(Me.Y5N3)
        Me.Controls.Add(Me.Y5D2)
        Me.Controls.Add(Me.Y5S2)
        Me.Controls.Add(Me.Y5N2)
        Me.Controls.Add(Me.Y5D1)
        Me.Controls.Add(Me.Y5S1)
        Me.Controls.Add(Me.Y5N1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Yatky_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yatky - nejvyšší skóre"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Y5N1 As System.Windows.Forms.Label
    Friend WithEvents Y5S1 As System.Windows.Forms.Label
    Friend WithEvents Y5D1 As System.Windows.Forms.Label
    Friend WithEvents Y5N2 As System.Windows.Forms.Label
    Friend WithEvents Y5S2 As System.Windows.Forms.Label
    Friend WithEvents Y5D2 As System.Windows.Forms.Label
    Friend WithEvents Y5N3 As System.Windows.Forms.Label
    Friend WithEvents Y5S3 As System.Windows.Forms.Label
    Friend WithEvents Y5D3 As System.Windows.Forms.Label
    Friend WithEvents Y5N4 As System.Windows.Forms.Label
    Friend WithEvents Y5S4 As System.Windows.Forms.Label
    Friend WithEvents Y5D4 As System.Windows.Forms.Label
    Friend WithEvents Y5N5 As System.Windows.Forms.Label
    Friend WithEvents Y5S5 As System.Windows.Forms.Label
    Friend WithEvents Y5D5 As System.Windows.Forms.Label
    Friend WithEvents Y5N6 As System.Windows.Forms.Label
    Friend WithEvents Y5S6 As System.Windows.Forms.Label
    Friend WithEvents Y5D6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Y6N1 As System.Windows.Forms.Label
    Friend WithEvents Y6S1 As System.Windows.Forms.Label
    Friend WithEvents Y6D1 As System.Windows.Forms.Label
    Friend WithEvents Y6N2 As System.Windows.Forms.Label
    Friend WithEvents Y6S2 As System.Windows.Forms.Label
    Friend WithEvents Y6D2 As System.Windows.Forms.Label
    Friend WithEvents Y6N3 As System.Windows.Forms.Label
    Friend WithEvents Y6S3 As System.Windows.Forms.Label
    Friend WithEvents Y6D3 As System.Windows.Forms.Label
    Friend WithEvents Y6N4 As System.Windows.Forms.Label
    Friend WithEvents Y6S4 As System.Windows.Forms.Label
    Friend WithEvents Y6D4 As System.Windows.Forms.Label
    Friend WithEvents Y6N5 As System.Windows.Forms.Label
    Friend WithEvents Y6S5 As System.Windows.Forms.Label
    Friend WithEvents Y6D5 As System.Windows.Forms.Label
    Friend WithEvents Y6N6 As System.Windows.Forms.Label
    Friend WithEvents Y6S6 As System.Windows.Forms.Label
    Friend WithEvents Y6D6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Y10N1 As System.Windows.Forms.Label
    Friend WithEvents Y10S1 As System.Windows.Forms.Label
    Friend WithEvents Y10D1 As System.Windows.Forms.Label
    Friend WithEvents Y10N2 As System.Windows.Forms.Label
    Friend WithEvents Y10S2 As System.Windows.Forms.Label
    Friend WithEvents Y10D2 As System.Windows.Forms.Label
    Friend WithEvents Y10N3 As System.Windows.Forms.Label
    Friend WithEvents Y10S3 As System.Windows.Forms.Label
    Friend WithEvents Y10D3 As System.Windows.Forms.Label
    Friend WithEvents Y10N4 As System.Windows.Forms.Label
    Friend WithEvents Y10S4 As System.Windows.Forms.Label
    Friend WithEvents Y10D4 As System.Windows.Forms.Label
    Friend WithEvents Y10N5 As System.Windows.Forms.Label
    Friend WithEvents Y10S5 As System.Windows.Forms.Label
    Friend WithEvents Y10D5 As System.Windows.Forms.Label
    Friend WithEvents Y10N6 As System.Windows.Forms.Label
    Friend WithEvents Y10S6 As System.Windows.Forms.Label
    Friend WithEvents Y10D6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Y12N1 As System.Windows.Forms.Label
    Friend WithEvents Y12S1 As System.Windows.Forms.Label
    Friend WithEvents Y12D1 As System.Windows.Forms.Label
    Friend WithEvents Y12N2 As System.Windows.Forms.Label
    Friend WithEvents Y12S2 As System.Windows.Forms.Label
    Friend WithEvents Y12D2 As System.Windows.Forms.Label
    Friend WithEvents Y12N3 As System.Windows.Forms.Label
    Friend WithEvents Y12S3 As System.Windows.Forms.Label
    Friend WithEvents Y12D3 As System.Windows.Forms.Label
    Friend WithEvents Y12N4 As System.Windows.Forms.Label
    Friend WithEvents Y12S4 As System.Windows.Forms.Label
    Friend WithEvents Y12D4 As System.Windows.Forms.Label
    Friend WithEvents Y12N5 As System.Windows.Forms.Label
    Friend WithEvents Y12S5 As System.Windows.Forms.Label
    Friend WithEvents Y12D5 As System.Windows.Forms.Label
    Friend WithEvents Y12N6 As System.Windows.Forms.Label
    Friend WithEvents Y12S6 As System.Windows.Forms.Label
    Friend WithEvents Y12D6 As System.Windows.Forms.Label
End Class
