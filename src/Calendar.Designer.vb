<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calendar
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
        Me.D1 = New System.Windows.Forms.RichTextBox
        Me.lblD1 = New System.Windows.Forms.Label
        Me.D2 = New System.Windows.Forms.RichTextBox
        Me.D4 = New System.Windows.Forms.RichTextBox
        Me.D3 = New System.Windows.Forms.RichTextBox
        Me.D7 = New System.Windows.Forms.RichTextBox
        Me.D6 = New System.Windows.Forms.RichTextBox
        Me.D5 = New System.Windows.Forms.RichTextBox
        Me.D14 = New System.Windows.Forms.RichTextBox
        Me.D13 = New System.Windows.Forms.RichTextBox
        Me.D12 = New System.Windows.Forms.RichTextBox
        Me.D11 = New System.Windows.Forms.RichTextBox
        Me.D10 = New System.Windows.Forms.RichTextBox
        Me.D9 = New System.Windows.Forms.RichTextBox
        Me.D28 = New System.Windows.Forms.RichTextBox
        Me.D27 = New System.Windows.Forms.RichTextBox
        Me.D26 = New System.Windows.Forms.RichTextBox
        Me.D25 = New System.Windows.Forms.RichTextBox
        Me.D24 = New System.Windows.Forms.RichTextBox
        Me.D23 = New System.Windows.Forms.RichTextBox
        Me.D22 = New System.Windows.Forms.RichTextBox
        Me.D21 = New System.Windows.Forms.RichTextBox
        Me.D20 = New System.Windows.Forms.RichTextBox
        Me.D19 = New System.Windows.Forms.RichTextBox
        Me.D18 = New System.Windows.Forms.RichTextBox
        Me.D17 = New System.Windows.Forms.RichTextBox
        Me.D16 = New System.Windows.Forms.RichTextBox
        Me.D15 = New System.Windows.Forms.RichTextBox
        Me.D40 = New System.Windows.Forms.RichTextBox
        Me.D39 = New System.Windows.Forms.RichTextBox
        Me.D38 = New System.Windows.Forms.RichTextBox
        Me.D37 = New System.Windows.Forms.RichTextBox
        Me.D36 = New System.Windows.Forms.RichTextBox
        Me.D35 = New System.Windows.Forms.RichTextBox
        Me.D34 = New System.Windows.Forms.RichTextBox
        Me.D33 = New System.Windows.Forms.RichTextBox
        Me.D32 = New System.Windows.Forms.RichTextBox
        Me.D31 = New System.Windows.Forms.RichTextBox
        Me.D30 = New System.Windows.Forms.RichTextBox
        Me.D29 = New System.Windows.Forms.RichTextBox
        Me.D41 = New System.Windows.Forms.RichTextBox
        Me.D42 = New System.Windows.Forms.RichTextBox
        Me.D8 = New System.Windows.Forms.RichTextBox
        Me.lblD2 = New System.Windows.Forms.Label
        Me.lblD3 = New System.Windows.Forms.Label
        Me.lblD4 = New System.Windows.Forms.Label
        Me.lblD5 = New System.Windows.Forms.Label
        Me.lblD6 = New System.Windows.Forms.Label
        Me.lblD7 = New System.Windows.Forms.Label
        Me.lblD42 = New System.Windows.Forms.Label
        Me.lblD41 = New System.Windows.Forms.Label
        Me.lblD40 = New System.Windows.Forms.Label
        Me.lblD39 = New System.Windows.Forms.Label
        Me.lblD38 = New System.Windows.Forms.Label
        Me.lblD37 = New System.Windows.Forms.Label
        Me.lblD36 = New System.Windows.Forms.Label
        Me.lblD35 = New System.Windows.Forms.Label
        Me.lblD34 = New System.Windows.Forms.Label
        Me.lblD33 = New System.Windows.Forms.Label
        Me.lblD32 = New System.Windows.Forms.Label
        Me.lblD31 = New System.Windows.Forms.Label
        Me.lblD30 = New System.Windows.Forms.Label
        Me.lblD29 = New System.Windows.Forms.Label
        Me.lblD28 = New System.Windows.Forms.Label
        Me.lblD27 = New System.Windows.Forms.Label
        Me.lblD26 = New System.Windows.Forms.Label
        Me.lblD25 = New System.Windows.Forms.Label
        Me.lblD24 = New System.Windows.Forms.Label
        Me.lblD23 = New System.Windows.Forms.Label
        Me.lblD22 = New System.Windows.Forms.Label
        Me.lblD21 = New System.Windows.Forms.Label
        Me.lblD20 = New System.Windows.Forms.Label
        Me.lblD19 = New System.Windows.Forms.Label
        Me.lblD18 = New System.Windows.Forms.Label
        Me.lblD17 = New System.Windows.Forms.Label
        Me.lblD16 = New System.Windows.Forms.Label
        Me.lblD15 = New System.Windows.Forms.Label
        Me.lblD14 = New System.Windows.Forms.Label
        Me.lblD13 = New System.Windows.Forms.Label
        Me.lblD12 = New System.Windows.Forms.Label
        Me.lblD11 = New System.Windows.Forms.Label
        Me.lblD10 = New System.Windows.Forms.Label
        Me.lblD9 = New System.Windows.Forms.Label
        Me.lblD8 = New System.Windows.Forms.Label
        Me.Back = New System.Windows.Forms.Button
        Me.Ahead = New System.Windows.Forms.Button
        Me.lblMonday = New System.Windows.Forms.Label
        Me.lblTuesday = New System.Windows.Forms.Label
        Me.lblWednesday = New System.Windows.Forms.Label
        Me.lblThursday = New System.Windows.Forms.Label
        Me.lblFriday = New System.Windows.Forms.Label
        Me.lblSaturday = New System.Windows.Forms.Label
        Me.lblSunday = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'D1
        '
        Me.D1.Location = New System.Drawing.Point(13, 78)
        Me.D1.Name = "D1"
        Me.D1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D1.Size = New System.Drawing.Size(100, 96)
        Me.D1.TabIndex = 0
        Me.D1.Text = ""
        '
        'lblD1
        '
        Me.lblD1.AutoSize = True
        Me.lblD1.BackColor = System.Drawing.Color.White
        Me.lblD1.Location = New System.Drawing.Point(92, 82)
        Me.lblD1.Name = "lblD1"
        Me.lblD1.Size = New System.Drawing.Size(19, 13)
        Me.lblD1.TabIndex = 1
        Me.lblD1.Text = "31"
        Me.lblD1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'D2
        '
        Me.D2.Location = New System.Drawing.Point(113, 78)
        Me.D2.Name = "D2"
        Me.D2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D2.Size = New System.Drawing.Size(100, 96)
        Me.D2.TabIndex = 2
        Me.D2.Text = ""
        '
        'D4
        '
        Me.D4.Location = New System.Drawing.Point(313, 78)
        Me.D4.Name = "D4"
        Me.D4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D4.Size = New System.Drawing.Size(100, 96)
        Me.D4.TabIndex = 4
        Me.D4.Text = ""
        '
        'D3
        '
        Me.D3.Location = New System.Drawing.Point(213, 78)
        Me.D3.Name = "D3"
        Me.D3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D3.Size = New System.Drawing.Size(100, 96)
        Me.D3.TabIndex = 3
        Me.D3.Text = ""
        '
        'D7
        '
        Me.D7.Location = New System.Drawing.Point(613, 78)
        Me.D7.Name = "D7"
        Me.D7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D7.Size = New System.Drawing.Size(100, 96)
        Me.D7.TabIndex = 7
        Me.D7.Text = ""
        '
        'D6
        '
        Me.D6.Location = New System.Drawing.Point(513, 78)
        Me.D6.Name = "D6"
        Me.D6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D6.Size = New System.Drawing.Size(100, 96)
        Me.D6.TabIndex = 6
        Me.D6.Text = ""
        '
        'D5
        '
        Me.D5.Location = New System.Drawing.Point(413, 78)
        Me.D5.Name = "D5"
        Me.D5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D5.Size = New System.Drawing.Size(100, 96)
        Me.D5.TabIndex = 5
        Me.D5.Text = ""
        '
        'D14
        '
        Me.D14.Location = New System.Drawing.Point(613, 174)
        Me.D14.Name = "D14"
        Me.D14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D14.Size = New System.Drawing.Size(100, 96)
        Me.D14.TabIndex = 14
        Me.D14.Text = ""
        '
        'D13
        '
        Me.D13.Location = New System.Drawing.Point(513, 174)
        Me.D13.Name = "D13"
        Me.D13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D13.Size = New System.Drawing.Size(100, 96)
        Me.D13.TabIndex = 13
        Me.D13.Text = ""
        '
        'D12
        '
        Me.D12.Location = New System.Drawing.Point(413, 174)
        Me.D12.Name = "D12"
        Me.D12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D12.Size = New System.Drawing.Size(100, 96)
        Me.D12.TabIndex = 12
        Me.D12.Text = ""
        '
        'D11
        '
        Me.D11.Location = New System.Drawing.Point(313, 174)
        Me.D11.Name = "D11"
        Me.D11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D11.Size = New System.Drawing.Size(100, 96)
        Me.D11.TabIndex = 11
        Me.D11.Text = ""
        '
        'D10
        '
        Me.D10.Location = New System.Drawing.Point(213, 174)
        Me.D10.Name = "D10"
        Me.D10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D10.Size = New System.Drawing.Size(100, 96)
        Me.D10.TabIndex = 10
        Me.D10.Text = ""
        '
        'D9
        '
        Me.D9.Location = New System.Drawing.Point(113, 174)
        Me.D9.Name = "D9"
        Me.D9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D9.Size = New System.Drawing.Size(100, 96)
        Me.D9.TabIndex = 9
        Me.D9.Text = ""
        '
        'D28
        '
        Me.D28.Location = New System.Drawing.Point(613, 366)
        Me.D28.Name = "D28"
        Me.D28.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D28.Size = New System.Drawing.Size(100, 96)
        Me.D28.TabIndex = 28
        Me.D28.Text = ""
        '
        'D27
        '
        Me.D27.Location = New System.Drawing.Point(513, 366)
        Me.D27.Name = "D27"
        Me.D27.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D27.Size = New System.Drawing.Size(100, 96)
        Me.D27.TabIndex = 27
        Me.D27.Text = ""
        '
        'D26
        '
        Me.D26.Location = New System.Drawing.Point(413, 366)
        Me.D26.Name = "D26"
        Me.D26.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D26.Size = New System.Drawing.Size(100, 96)
        Me.D26.TabIndex = 26
        Me.D26.Text = ""
        '
        'D25
        '
        Me.D25.Location = New System.Drawing.Point(313, 366)
        Me.D25.Name = "D25"
        Me.D25.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D25.Size = New System.Drawing.Size(100, 96)
        Me.D25.TabIndex = 25
        Me.D25.Text = ""
        '
        'D24
        '
        Me.D24.Location = New System.Drawing.Point(213, 366)
        Me.D24.Name = "D24"
        Me.D24.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D24.Size = New System.Drawing.Size(100, 96)
        Me.D24.TabIndex = 24
        Me.D24.Text = ""
        '
        'D23
        '
        Me.D23.Location = New System.Drawing.Point(113, 366)
        Me.D23.Name = "D23"
        Me.D23.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D23.Size = New System.Drawing.Size(100, 96)
        Me.D23.TabIndex = 23
        Me.D23.Text = ""
        '
        'D22
        '
        Me.D22.Location = New System.Drawing.Point(13, 366)
        Me.D22.Name = "D22"
        Me.D22.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D22.Size = New System.Drawing.Size(100, 96)
        Me.D22.TabIndex = 22
        Me.D22.Text = ""
        '
        'D21
        '
        Me.D21.Location = New System.Drawing.Point(613, 270)
        Me.D21.Name = "D21"
        Me.D21.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D21.Size = New System.Drawing.Size(100, 96)
        Me.D21.TabIndex = 21
        Me.D21.Text = ""
        '
        'D20
        '
        Me.D20.Location = New System.Drawing.Point(513, 270)
        Me.D20.Name = "D20"
        Me.D20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D20.Size = New System.Drawing.Size(100, 96)
        Me.D20.TabIndex = 20
        Me.D20.Text = ""
        '
        'D19
        '
        Me.D19.Location = New System.Drawing.Point(413, 270)
        Me.D19.Name = "D19"
        Me.D19.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D19.Size = New System.Drawing.Size(100, 96)
        Me.D19.TabIndex = 19
        Me.D19.Text = ""
        '
        'D18
        '
        Me.D18.Location = New System.Drawing.Point(313, 270)
        Me.D18.Name = "D18"
        Me.D18.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D18.Size = New System.Drawing.Size(100, 96)
        Me.D18.TabIndex = 18
        Me.D18.Text = ""
        '
        'D17
        '
        Me.D17.Location = New System.Drawing.Point(213, 270)
        Me.D17.Name = "D17"
        Me.D17.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D17.Size = New System.Drawing.Size(100, 96)
        Me.D17.TabIndex = 17
        Me.D17.Text = ""
        '
        'D16
        '
        Me.D16.Location = New System.Drawing.Point(113, 270)
        Me.D16.Name = "D16"
        Me.D16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D16.Size = New System.Drawing.Size(100, 96)
        Me.D16.TabIndex = 16
        Me.D16.Text = ""
        '
        'D15
        '
        Me.D15.Location = New System.Drawing.Point(13, 270)
        Me.D15.Name = "D15"
        Me.D15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D15.Size = New System.Drawing.Size(100, 96)
        Me.D15.TabIndex = 15
        Me.D15.Text = ""
        '
        'D40
        '
        Me.D40.Location = New System.Drawing.Point(413, 558)
        Me.D40.Name = "D40"
        Me.D40.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D40.Size = New System.Drawing.Size(100, 96)
        Me.D40.TabIndex = 40
        Me.D40.Text = ""
        '
        'D39
        '
        Me.D39.Location = New System.Drawing.Point(313, 558)
        Me.D39.Name = "D39"
        Me.D39.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D39.Size = New System.Drawing.Size(100, 96)
        Me.D39.TabIndex = 39
        Me.D39.Text = ""
        '
        'D38
        '
        Me.D38.Location = New System.Drawing.Point(213, 558)
        Me.D38.Name = "D38"
        Me.D38.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D38.Size = New System.Drawing.Size(100, 96)
        Me.D38.TabIndex = 38
        Me.D38.Text = ""
        '
        'D37
        '
        Me.D37.Location = New System.Drawing.Point(113, 558)
        Me.D37.Name = "D37"
        Me.D37.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D37.Size = New System.Drawing.Size(100, 96)
        Me.D37.TabIndex = 37
        Me.D37.Text = ""
        '
        'D36
        '
        Me.D36.Location = New System.Drawing.Point(13, 558)
        Me.D36.Name = "D36"
        Me.D36.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D36.Size = New System.Drawing.Size(100, 96)
        Me.D36.TabIndex = 36
        Me.D36.Text = ""
        '
        'D35
        '
        Me.D35.Location = New System.Drawing.Point(613, 462)
        Me.D35.Name = "D35"
        Me.D35.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D35.Size = New System.Drawing.Size(100, 96)
        Me.D35.TabIndex = 35
        Me.D35.Text = ""
        '
        'D34
        '
        Me.D34.Location = New System.Drawing.Point(513, 462)
        Me.D34.Name = "D34"
        Me.D34.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D34.Size = New System.Drawing.Size(100, 96)
        Me.D34.TabIndex = 34
        Me.D34.Text = ""
        '
        'D33
        '
        Me.D33.Location = New System.Drawing.Point(413, 462)
        Me.D33.Name = "D33"
        Me.D33.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D33.Size = New System.Drawing.Size(100, 96)
        Me.D33.TabIndex = 33
        Me.D33.Text = ""
        '
        'D32
        '
        Me.D32.Location = New System.Drawing.Point(313, 462)
        Me.D32.Name = "D32"
        Me.D32.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D32.Size = New System.Drawing.Size(100, 96)
        Me.D32.TabIndex = 32
        Me.D32.Text = ""
        '
        'D31
        '
        Me.D31.Location = New System.Drawing.Point(213, 462)
        Me.D31.Name = "D31"
        Me.D31.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D31.Size = New System.Drawing.Size(100, 96)
        Me.D31.TabIndex = 31
        Me.D31.Text = ""
        '
        'D30
        '
        Me.D30.Location = New System.Drawing.Point(113, 462)
        Me.D30.Name = "D30"
        Me.D30.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D30.Size = New System.Drawing.Size(100, 96)
        Me.D30.TabIndex = 30
        Me.D30.Text = ""
        '
        'D29
        '
        Me.D29.Location = New System.Drawing.Point(13, 462)
        Me.D29.Name = "D29"
        Me.D29.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D29.Size = New System.Drawing.Size(100, 96)
        Me.D29.TabIndex = 29
        Me.D29.Text = ""
        '
        'D41
        '
        Me.D41.Location = New System.Drawing.Point(513, 558)
        Me.D41.Name = "D41"
        Me.D41.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D41.Size = New System.Drawing.Size(100, 96)
        Me.D41.TabIndex = 41
        Me.D41.Text = ""
        '
        'D42
        '
        Me.D42.Location = New System.Drawing.Point(613, 558)
        Me.D42.Name = "D42"
        Me.D42.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D42.Size = New System.Drawing.Size(100, 96)
        Me.D42.TabIndex = 42
        Me.D42.Text = ""
        '
        'D8
        '
        Me.D8.Location = New System.Drawing.Point(13, 174)
        Me.D8.Name = "D8"
        Me.D8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.D8.Size = New System.Drawing.Size(100, 96)
        Me.D8.TabIndex = 8
        Me.D8.Text = ""
        '
        'lblD2
        '
        Me.lblD2.AutoSize = True
        Me.lblD2.BackColor = System.Drawing.Color.White
        Me.lblD2.Location = New System.Drawing.Point(192, 81)
        Me.lblD2.Name = "lblD2"
        Me.lblD2.Size = New System.Drawing.Size(19, 13)
        Me.lblD2.TabIndex = 43
        Me.lblD2.Tag = "D1"
        Me.lblD2.Text = "31"
        Me.lblD2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD3
        '
        Me.lblD3.AutoSize = True
        Me.lblD3.BackColor = System.Drawing.Color.White
        Me.lblD3.Location = New System.Drawing.Point(292, 82)
        Me.lblD3.Name = "lblD3"
        Me.lblD3.Size = New System.Drawing.Size(19, 13)
        Me.lblD3.TabIndex = 44
        Me.lblD3.Text = "31"
        Me.lblD3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD4
        '
        Me.lblD4.AutoSize = True
        Me.lblD4.BackColor = System.Drawing.Color.White
        Me.lblD4.Location = New System.Drawing.Point(392, 82)
        Me.lblD4.Name = "lblD4"
        Me.lblD4.Size = New System.Drawing.Size(19, 13)
        Me.lblD4.TabIndex = 45
        Me.lblD4.Text = "31"
        Me.lblD4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD5
        '
        Me.lblD5.AutoSize = True
        Me.lblD5.BackColor = System.Drawing.Color.White
        Me.lblD5.Location = New System.Drawing.Point(492, 82)
        Me.lblD5.Name = "lblD5"
        Me.lblD5.Size = New System.Drawing.Size(19, 13)
        Me.lblD5.TabIndex = 46
        Me.lblD5.Text = "31"
        Me.lblD5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD6
        '
        Me.lblD6.AutoSize = True
        Me.lblD6.BackColor = System.Drawing.Color.White
        Me.lblD6.Location = New System.Drawing.Point(592, 82)
        Me.lblD6.Name = "lblD6"
        Me.lblD6.Size = New System.Drawing.Size(19, 13)
        Me.lblD6.TabIndex = 47
        Me.lblD6.Text = "31"
        Me.lblD6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD7
        '
        Me.lblD7.AutoSize = True
        Me.lblD7.BackColor = System.Drawing.Color.White
        Me.lblD7.Location = New System.Drawing.Point(694, 81)
        Me.lblD7.Name = "lblD7"
        Me.lblD7.Size = New System.Drawing.Size(19, 13)
        Me.lblD7.TabIndex = 48
        Me.lblD7.Text = "31"
        Me.lblD7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD42
        '
        Me.lblD42.AutoSize = True
        Me.lblD42.BackColor = System.Drawing.Color.White
        Me.lblD42.Location = New System.Drawing.Point(694, 561)
        Me.lblD42.Name = "lblD42"
        Me.lblD42.Size = New System.Drawing.Size(19, 13)
        Me.lblD42.TabIndex = 49
        Me.lblD42.Text = "31"
        Me.lblD42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD41
        '
        Me.lblD41.AutoSize = True
        Me.lblD41.BackColor = System.Drawing.Color.White
        Me.lblD41.Location = New System.Drawing.Point(592, 561)
        Me.lblD41.Name = "lblD41"
        Me.lblD41.Size = New System.Drawing.Size(19, 13)
        Me.lblD41.TabIndex = 50
        Me.lblD41.Text = "31"
        Me.lblD41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD40
        '
        Me.lblD40.AutoSize = True
        Me.lblD40.BackColor = System.Drawing.Color.White
        Me.lblD40.Location = New System.Drawing.Point(492, 561)
        Me.lblD40.Name = "lblD40"
        Me.lblD40.Size = New System.Drawing.Size(19, 13)
        Me.lblD40.TabIndex = 51
        Me.lblD40.Text = "31"
        Me.lblD40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD39
        '
        Me.lblD39.AutoSize = True
        Me.lblD39.BackColor = System.Drawing.Color.White
        Me.lblD39.Location = New System.Drawing.Point(392, 561)
        Me.lblD39.Name = "lblD39"
        Me.lblD39.Size = New System.Drawing.Size(19, 13)
        Me.lblD39.TabIndex = 52
        Me.lblD39.Text = "31"
        Me.lblD39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD38
        '
        Me.lblD38.AutoSize = True
        Me.lblD38.BackColor = System.Drawing.Color.White
        Me.lblD38.Location = New System.Drawing.Point(292, 561)
        Me.lblD38.Name = "lblD38"
        Me.lblD38.Size = New System.Drawing.Size(19, 13)
        Me.lblD38.TabIndex = 53
        Me.lblD38.Text = "31"
        Me.lblD38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD37
        '
        Me.lblD37.AutoSize = True
        Me.lblD37.BackColor = System.Drawing.Color.White
        Me.lblD37.Location = New System.Drawing.Point(192, 561)
        Me.lblD37.Name = "lblD37"
        Me.lblD37.Size = New System.Drawing.Size(19, 13)
        Me.lblD37.TabIndex = 54
        Me.lblD37.Text = "31"
        Me.lblD37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD36
        '
        Me.lblD36.AutoSize = True
        Me.lblD36.BackColor = System.Drawing.Color.White
        Me.lblD36.Location = New System.Drawing.Point(92, 561)
        Me.lblD36.Name = "lblD36"
        Me.lblD36.Size = New System.Drawing.Size(19, 13)
        Me.lblD36.TabIndex = 55
        Me.lblD36.Text = "31"
        Me.lblD36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD35
        '
        Me.lblD35.AutoSize = True
        Me.lblD35.BackColor = System.Drawing.Color.White
        Me.lblD35.Location = New System.Drawing.Point(694, 465)
        Me.lblD35.Name = "lblD35"
        Me.lblD35.Size = New System.Drawing.Size(19, 13)
        Me.lblD35.TabIndex = 56
        Me.lblD35.Text = "31"
        Me.lblD35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD34
        '
        Me.lblD34.AutoSize = True
        Me.lblD34.BackColor = System.Drawing.Color.White
        Me.lblD34.Location = New System.Drawing.Point(592, 465)
        Me.lblD34.Name = "lblD34"
        Me.lblD34.Size = New System.Drawing.Size(19, 13)
        Me.lblD34.TabIndex = 57
        Me.lblD34.Text = "31"
        Me.lblD34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD33
        '
        Me.lblD33.AutoSize = True
        Me.lblD33.BackColor = System.Drawing.Color.White
        Me.lblD33.Location = New System.Drawing.Point(492, 465)
        Me.lblD33.Name = "lblD33"
        Me.lblD33.Size = New System.Drawing.Size(19, 13)
        Me.lblD33.TabIndex = 58
        Me.lblD33.Text = "31"
        Me.lblD33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD32
        '
        Me.lblD32.AutoSize = True
        Me.lblD32.BackColor = System.Drawing.Color.White
        Me.lblD32.Location = New System.Drawing.Point(392, 465)
        Me.lblD32.Name = "lblD32"
        Me.lblD32.Size = New System.Drawing.Size(19, 13)
        Me.lblD32.TabIndex = 59
        Me.lblD32.Text = "31"
        Me.lblD32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD31
        '
        Me.lblD31.AutoSize = True
        Me.lblD31.BackColor = System.Drawing.Color.White
        Me.lblD31.Location = New System.Drawing.Point(292, 465)
        Me.lblD31.Name = "lblD31"
        Me.lblD31.Size = New System.Drawing.Size(19, 13)
        Me.lblD31.TabIndex = 60
        Me.lblD31.Text = "31"
        Me.lblD31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD30
        '
        Me.lblD30.AutoSize = True
        Me.lblD30.BackColor = System.Drawing.Color.White
        Me.lblD30.Location = New System.Drawing.Point(192, 465)
        Me.lblD30.Name = "lblD30"
        Me.lblD30.Size = New System.Drawing.Size(19, 13)
        Me.lblD30.TabIndex = 61
        Me.lblD30.Text = "31"
        Me.lblD30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD29
        '
        Me.lblD29.AutoSize = True
        Me.lblD29.BackColor = System.Drawing.Color.White
        Me.lblD29.Location = New System.Drawing.Point(92, 465)
        Me.lblD29.Name = "lblD29"
        Me.lblD29.Size = New System.Drawing.Size(19, 13)
        Me.lblD29.TabIndex = 62
        Me.lblD29.Text = "31"
        Me.lblD29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD28
        '
        Me.lblD28.AutoSize = True
        Me.lblD28.BackColor = System.Drawing.Color.White
        Me.lblD28.Location = New System.Drawing.Point(694, 369)
        Me.lblD28.Name = "lblD28"
        Me.lblD28.Size = New System.Drawing.Size(19, 13)
        Me.lblD28.TabIndex = 63
        Me.lblD28.Text = "31"
        Me.lblD28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD27
        '
        Me.lblD27.AutoSize = True
        Me.lblD27.BackColor = System.Drawing.Color.White
        Me.lblD27.Location = New System.Drawing.Point(592, 369)
        Me.lblD27.Name = "lblD27"
        Me.lblD27.Size = New System.Drawing.Size(19, 13)
        Me.lblD27.TabIndex = 64
        Me.lblD27.Text = "31"
        Me.lblD27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD26
        '
        Me.lblD26.AutoSize = True
        Me.lblD26.BackColor = System.Drawing.Color.White
        Me.lblD26.Location = New System.Drawing.Point(492, 369)
        Me.lblD26.Name = "lblD26"
        Me.lblD26.Size = New System.Drawing.Size(19, 13)
        Me.lblD26.TabIndex = 65
        Me.lblD26.Text = "31"
        Me.lblD26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD25
        '
        Me.lblD25.AutoSize = True
        Me.lblD25.BackColor = System.Drawing.Color.White
        Me.lblD25.Location = New System.Drawing.Point(392, 369)
        Me.lblD25.Name = "lblD25"
        Me.lblD25.Size = New System.Drawing.Size(19, 13)
        Me.lblD25.TabIndex = 66
        Me.lblD25.Text = "31"
        Me.lblD25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD24
        '
        Me.lblD24.AutoSize = True
        Me.lblD24.BackColor = System.Drawing.Color.White
        Me.lblD24.Location = New System.Drawing.Point(292, 369)
        Me.lblD24.Name = "lblD24"
        Me.lblD24.Size = New System.Drawing.Size(19, 13)
        Me.lblD24.TabIndex = 67
        Me.lblD24.Text = "31"
        Me.lblD24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD23
        '
        Me.lblD23.AutoSize = True
        Me.lblD23.BackColor = System.Drawing.Color.White
        Me.lblD23.Location = New System.Drawing.Point(192, 369)
        Me.lblD23.Name = "lblD23"
        Me.lblD23.Size = New System.Drawing.Size(19, 13)
        Me.lblD23.TabIndex = 68
        Me.lblD23.Text = "31"
        Me.lblD23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD22
        '
        Me.lblD22.AutoSize = True
        Me.lblD22.BackColor = System.Drawing.Color.White
        Me.lblD22.Location = New System.Drawing.Point(92, 369)
        Me.lblD22.Name = "lblD22"
        Me.lblD22.Size = New System.Drawing.Size(19, 13)
        Me.lblD22.TabIndex = 69
        Me.lblD22.Text = "31"
        Me.lblD22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD21
        '
        Me.lblD21.AutoSize = True
        Me.lblD21.BackColor = System.Drawing.Color.White
        Me.lblD21.Location = New System.Drawing.Point(694, 273)
        Me.lblD21.Name = "lblD21"
        Me.lblD21.Size = New System.Drawing.Size(19, 13)
        Me.lblD21.TabIndex = 70
        Me.lblD21.Text = "31"
        Me.lblD21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD20
        '
        Me.lblD20.AutoSize = True
        Me.lblD20.BackColor = System.Drawing.Color.White
        Me.lblD20.Location = New System.Drawing.Point(592, 273)
        Me.lblD20.Name = "lblD20"
        Me.lblD20.Size = New System.Drawing.Size(19, 13)
        Me.lblD20.TabIndex = 71
        Me.lblD20.Text = "31"
        Me.lblD20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD19
        '
        Me.lblD19.AutoSize = True
        Me.lblD19.BackColor = System.Drawing.Color.White
        Me.lblD19.Location = New System.Drawing.Point(492, 273)
        Me.lblD19.Name = "lblD19"
        Me.lblD19.Size = New System.Drawing.Size(19, 13)
        Me.lblD19.TabIndex = 72
        Me.lblD19.Text = "31"
        Me.lblD19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD18
        '
        Me.lblD18.AutoSize = True
        Me.lblD18.BackColor = System.Drawing.Color.White
        Me.lblD18.Location = New System.Drawing.Point(392, 273)
        Me.lblD18.Name = "lblD18"
        Me.lblD18.Size = New System.Drawing.Size(19, 13)
        Me.lblD18.TabIndex = 73
        Me.lblD18.Text = "31"
        Me.lblD18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD17
        '
        Me.lblD17.AutoSize = True
        Me.lblD17.BackColor = System.Drawing.Color.White
        Me.lblD17.Location = New System.Drawing.Point(292, 273)
        Me.lblD17.Name = "lblD17"
        Me.lblD17.Size = New System.Drawing.Size(19, 13)
        Me.lblD17.TabIndex = 74
        Me.lblD17.Text = "31"
        Me.lblD17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD16
        '
        Me.lblD16.AutoSize = True
        Me.lblD16.BackColor = System.Drawing.Color.White
        Me.lblD16.Location = New System.Drawing.Point(192, 273)
        Me.lblD16.Name = "lblD16"
        Me.lblD16.Size = New System.Drawing.Size(19, 13)
        Me.lblD16.TabIndex = 75
        Me.lblD16.Text = "31"
        Me.lblD16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD15
        '
        Me.lblD15.AutoSize = True
        Me.lblD15.BackColor = System.Drawing.Color.White
        Me.lblD15.Location = New System.Drawing.Point(92, 273)
        Me.lblD15.Name = "lblD15"
        Me.lblD15.Size = New System.Drawing.Size(19, 13)
        Me.lblD15.TabIndex = 76
        Me.lblD15.Text = "31"
        Me.lblD15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD14
        '
        Me.lblD14.AutoSize = True
        Me.lblD14.BackColor = System.Drawing.Color.White
        Me.lblD14.Location = New System.Drawing.Point(694, 177)
        Me.lblD14.Name = "lblD14"
        Me.lblD14.Size = New System.Drawing.Size(19, 13)
        Me.lblD14.TabIndex = 77
        Me.lblD14.Text = "31"
        Me.lblD14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD13
        '
        Me.lblD13.AutoSize = True
        Me.lblD13.BackColor = System.Drawing.Color.White
        Me.lblD13.Location = New System.Drawing.Point(592, 177)
        Me.lblD13.Name = "lblD13"
        Me.lblD13.Size = New System.Drawing.Size(19, 13)
        Me.lblD13.TabIndex = 78
        Me.lblD13.Text = "31"
        Me.lblD13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD12
        '
        Me.lblD12.AutoSize = True
        Me.lblD12.BackColor = System.Drawing.Color.White
        Me.lblD12.Location = New System.Drawing.Point(492, 177)
        Me.lblD12.Name = "lblD12"
        Me.lblD12.Size = New System.Drawing.Size(19, 13)
        Me.lblD12.TabIndex = 79
        Me.lblD12.Text = "31"
        Me.lblD12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD11
        '
        Me.lblD11.AutoSize = True
        Me.lblD11.BackColor = System.Drawing.Color.White
        Me.lblD11.Location = New System.Drawing.Point(392, 177)
        Me.lblD11.Name = "lblD11"
        Me.lblD11.Size = New System.Drawing.Size(19, 13)
        Me.lblD11.TabIndex = 80
        Me.lblD11.Text = "31"
        Me.lblD11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD10
        '
        Me.lblD10.AutoSize = True
        Me.lblD10.BackColor = System.Drawing.Color.White
        Me.lblD10.Location = New System.Drawing.Point(292, 177)
        Me.lblD10.Name = "lblD10"
        Me.lblD10.Size = New System.Drawing.Size(19, 13)
        Me.lblD10.TabIndex = 81
        Me.lblD10.Text = "31"
        Me.lblD10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD9
        '
        Me.lblD9.AutoSize = True
        Me.lblD9.BackColor = System.Drawing.Color.White
        Me.lblD9.Location = New System.Drawing.Point(192, 177)
        Me.lblD9.Name = "lblD9"
        Me.lblD9.Size = New System.Drawing.Size(19, 13)
        Me.lblD9.TabIndex = 82
        Me.lblD9.Text = "31"
        Me.lblD9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD8
        '
        Me.lblD8.AutoSize = True
        Me.lblD8.BackColor = System.Drawing.Color.White
        Me.lblD8.Location = New System.Drawing.Point(92, 177)
        Me.lblD8.Name = "lblD8"
        Me.lblD8.Size = New System.Drawing.Size(19, 13)
        Me.lblD8.TabIndex = 83
        Me.lblD8.Text = "31"
        Me.lblD8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Back
        '
        Me.Back.Location = New System.Drawing.Point(211, 8)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(27, 23)
        Me.Back.TabIndex = 85
        Me.Back.Text = "<"
        Me.Back.UseVisualStyleBackColor = True
        '
        'Ahead
        '
        Me.Ahead.Location = New System.Drawing.Point(496, 8)
        Me.Ahead.Name = "Ahead"
        Me.Ahead.Size = New System.Drawing.Size(27, 23)
        Me.Ahead.TabIndex = 86
        Me.Ahead.Text = ">"
        Me.Ahead.UseVisualStyleBackColor = True
        '
        'lblMonday
        '
        Me.lblMonday.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonday.Location = New System.Drawing.Point(13, 55)
        Me.lblMonday.Name = "lblMonday"
        Me.lblMonday.Size = New System.Drawing.Size(98, 20)
        Me.lblMonday.TabIndex = 90
        Me.lblMonday.Text = "Monday"
        Me.lblMonday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTuesday
        '
        Me.lblTuesday.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuesday.Location = New System.Drawing.Point(113, 55)
        Me.lblTuesday.Name = "lblTuesday"
        Me.lblTuesday.Size = New System.Drawing.Size(98, 20)
        Me.lblTuesday.TabIndex = 91
        Me.lblTuesday.Text = "Tuesday"
        Me.lblTuesday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWednesday
        '
        Me.lblWednesday.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWednesday.Location = New System.Drawing.Point(215, 55)
        Me.lblWednesday.Name = "lblWednesday"
        Me.lblWednesday.Size = New System.Drawing.Size(98, 20)
        Me.lblWednesday.TabIndex = 92
        Me.lblWednesday.Text = "Wednesday"
        Me.lblWednesday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThursday
        '
        Me.lblThursday.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThursday.Location = New System.Drawing.Point(315, 55)
        Me.lblThursday.Name = "lblThursday"
        Me.lblThursday.Size = New System.Drawing.Size(98, 20)
        Me.lblThursday.TabIndex = 93
        Me.lblThursday.Text = "Thursday"
        Me.lblThursday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFriday
        '
        Me.lblFriday.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFriday.Location = New System.Drawing.Point(415, 55)
        Me.lblFriday.Name = "lblFriday"
        Me.lblFriday.Size = New System.Drawing.Size(98, 20)
        Me.lblFriday.TabIndex = 94
        Me.lblFriday.Text = "Friday"
        Me.lblFriday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSaturday
        '
        Me.lblSaturday.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaturday.Location = New System.Drawing.Point(515, 55)
        Me.lblSaturday.Name = "lblSaturday"
        Me.lblSaturday.Size = New System.Drawing.Size(98, 20)
        Me.lblSaturday.TabIndex = 95
        Me.lblSaturday.Text = "Saturday"
        Me.lblSaturday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSunday
        '
        Me.lblSunday.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSunday.Location = New System.Drawing.Point(615, 55)
        Me.lblSunday.Name = "lblSunday"
        Me.lblSunday.Size = New System.Drawing.Size(98, 20)
        Me.lblSunday.TabIndex = 96
        Me.lblSunday.Text = "Sunday"
        Me.lblSunday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(244, 2)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(246, 35)
        Me.lblDate.TabIndex = 97
        Me.lblDate.Text = "Date"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Calendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(726, 666)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblSunday)
        Me.Controls.Add(Me.lblSaturday)
        Me.Controls.Add(Me.lblFriday)
        Me.Controls.Add(Me.lblThursday)
        Me.Controls.Add(Me.lblWednesday)
        Me.Controls.Add(Me.lblTuesday)
        Me.Controls.Add(Me.lblMonday)
        Me.Controls.Add(Me.Ahead)
        Me.Controls.Add(Me.Back)
        Me.Controls.Add(Me.lblD8)
        Me.Controls.Add(Me.lblD9)
        Me.Controls.Add(Me.lblD10)
        Me.Controls.Add(Me.lblD11)
        Me.Controls.Add(Me.lblD12)
        Me.Controls.Add(Me.lblD13)
        Me.Controls.Add(Me.lblD14)
        Me.Controls.Add(Me.lblD15)
        Me.Controls.Add(Me.lblD16)
        Me.Controls.Add(Me.lblD17)
        Me.Controls.Add(Me.lblD18)
        Me.Controls.Add(Me.lblD19)
        Me.Controls.Add(Me.lblD20)
        Me.Controls.Add(Me.lblD21)
        Me.Controls.Add(Me.lblD22)
        Me.Controls.Add(Me.lblD23)
        Me.Controls.Add(Me.lblD24)
        Me.Controls.Add(Me.lblD25)
        Me.Controls.Add(Me.lblD26)
        Me.Controls.Add(Me.lblD27)
        Me.Controls.Add(Me.lblD28)
        Me.Controls.Add(Me.lblD29)
        Me.Controls.Add(Me.lblD30)
        Me.Controls.Add(Me.lblD31)
        Me.Controls.Add(Me.lblD32)
        Me.Controls.Add(Me.lblD33)
        Me.Controls.Add(Me.lblD34)
        Me.Controls.Add(Me.lblD35)
        Me.Controls.Add(Me.lblD36)
        Me.Controls.Add(Me.lblD37)
        Me.Controls.Add(Me.lblD38)
        Me.Controls.Add(Me.lblD39)
        Me.Controls.Add(Me.lblD40)
        Me.Controls.Add(Me.lblD41)
        Me.Controls.Add(Me.lblD42)
        Me.Controls.Add(Me.lblD7)
        Me.Controls.Add(Me.lblD6)
        Me.Controls.Add(Me.lblD5)
        Me.Controls.Add(Me.lblD4)
        Me.Controls.Add(Me.lblD3)
        Me.Controls.Add(Me.lblD2)
        Me.Controls.Add(Me.D42)
        Me.Controls.Add(Me.D41)
        Me.Controls.Add(Me.D40)
        Me.Controls.Add(Me.D39)
        Me.Controls.Add(Me.D38)
        Me.Controls.Add(Me.D37)
        Me.Controls.Add(Me.D36)
        Me.Controls.Add(Me.D35)
        Me.Controls.Add(Me.D34)
        Me.Controls.Add(Me.D33)
        Me.Controls.Add(Me.D32)
        Me.Controls.Add(Me.D31)
        Me.Controls.Add(Me.D30)
        Me.Controls.Add(Me.D29)
        Me.Controls.Add(Me.D28)
        Me.Controls.Add(Me.D27)
        Me.Controls.Add(Me.D26)
        Me.Controls.Add(Me.D25)
        Me.Controls.Add(Me.D24)
        Me.Controls.Add(Me.D23)
        Me.Controls.Add(Me.D22)
        Me.Controls.Add(Me.D21)
        Me.Controls.Add(Me.D20)
        Me.Controls.Add(Me.D19)
        Me.Controls.Add(Me.D18)
        Me.Controls.Add(Me.D17)
        Me.Controls.Add(Me.D16)
        Me.Controls.Add(Me.D15)
        Me.Controls.Add(Me.D14)
        Me.Controls.Add(Me.D13)
        Me.Controls.Add(Me.D12)
        Me.Controls.Add(Me.D11)
        Me.Controls.Add(Me.D10)
        Me.Controls.Add(Me.D9)
        Me.Controls.Add(Me.D8)
        Me.Controls.Add(Me.D7)
        Me.Controls.Add(Me.D6)
        Me.Controls.Add(Me.D5)
        Me.Controls.Add(Me.D4)
        Me.Controls.Add(Me.D3)
        Me.Controls.Add(Me.D2)
        Me.Controls.Add(Me.lblD1)
        Me.Controls.Add(Me.D1)
        Me.Name = "Calendar"
        Me.Text = "Calendar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents D1 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblD1 As System.Windows.Forms.Label
    Friend WithEvents D2 As System.Windows.Forms.RichTextBox
    Friend WithEvents D4 As System.Windows.Forms.RichTextBox
    Friend WithEvents D3 As System.Windows.Forms.RichTextBox
    Friend WithEvents D7 As System.Windows.Forms.RichTextBox
    Friend WithEvents D6 As System.Windows.Forms.RichTextBox
    Friend WithEvents D5 As System.Windows.Forms.RichTextBox
    Friend WithEvents D14 As System.Windows.Forms.RichTextBox
    Friend WithEvents D13 As System.Windows.Forms.RichTextBox
    Friend WithEvents D12 As System.Windows.Forms.RichTextBox
    Friend WithEvents D11 As System.Windows.Forms.RichTextBox
    Friend WithEvents D10 As System.Windows.Forms.RichTextBox
    Friend WithEvents D9 As System.Windows.Forms.RichTextBox
    Friend WithEvents D28 As System.Windows.Forms.RichTextBox
    Friend WithEvents D27 As System.Windows.Forms.RichTextBox
    Friend WithEvents D26 As System.Windows.Forms.RichTextBox
    Friend WithEvents D25 As System.Windows.Forms.RichTextBox
    Friend WithEvents D24 As System.Windows.Forms.RichTextBox
    Friend WithEvents D23 As System.Windows.Forms.RichTextBox
    Friend WithEvents D22 As System.Windows.Forms.RichTextBox
    Friend WithEvents D21 As System.Windows.Forms.RichTextBox
    Friend WithEvents D20 As System.Windows.Forms.RichTextBox
    Friend WithEvents D19 As System.Windows.Forms.RichTextBox
    Friend WithEvents D18 As System.Windows.Forms.RichTextBox
    Friend WithEvents D17 As System.Windows.Forms.RichTextBox
    Friend WithEvents D16 As System.Windows.Forms.RichTextBox
    Friend WithEvents D15 As System.Windows.Forms.RichTextBox
    Friend WithEvents D40 As System.Windows.Forms.RichTextBox
    Friend WithEvents D39 As System.Windows.Forms.RichTextBox
    Friend WithEvents D38 As System.Windows.Forms.RichTextBox
    Friend WithEvents D37 As System.Windows.Forms.RichTextBox
    Friend WithEvents D36 As System.Windows.Forms.RichTextBox
    Friend WithEvents D35 As System.Windows.Forms.RichTextBox
    Friend WithEvents D34 As System.Windows.Forms.RichTextBox
    Friend WithEvents D33 As System.Windows.Forms.RichTextBox
    Friend WithEvents D32 As System.Windows.Forms.RichTextBox
    Friend WithEvents D31 As System.Windows.Forms.RichTextBox
    Friend WithEvents D30 As System.Windows.Forms.RichTextBox
    Friend WithEvents D29 As System.Windows.Forms.RichTextBox
    Friend WithEvents D41 As System.Windows.Forms.RichTextBox
    Friend WithEvents D42 As System.Windows.Forms.RichTextBox
    Friend WithEvents D8 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblD2 As System.Windows.Forms.Label
    Friend WithEvents lblD3 As System.Windows.Forms.Label
    Friend WithEvents lblD4 As System.Windows.Forms.Label
    Friend WithEvents lblD5 As System.Windows.Forms.Label
    Friend WithEvents lblD6 As System.Windows.Forms.Label
    Friend WithEvents lblD7 As System.Windows.Forms.Label
    Friend WithEvents lblD42 As System.Windows.Forms.Label
    Friend WithEvents lblD41 As System.Windows.Forms.Label
    Friend WithEvents lblD40 As System.Windows.Forms.Label
    Friend WithEvents lblD39 As System.Windows.Forms.Label
    Friend WithEvents lblD38 As System.Windows.Forms.Label
    Friend WithEvents lblD37 As System.Windows.Forms.Label
    Friend WithEvents lblD36 As System.Windows.Forms.Label
    Friend WithEvents lblD35 As System.Windows.Forms.Label
    Friend WithEvents lblD34 As System.Windows.Forms.Label
    Friend WithEvents lblD33 As System.Windows.Forms.Label
    Friend WithEvents lblD32 As System.Windows.Forms.Label
    Friend WithEvents lblD31 As System.Windows.Forms.Label
    Friend WithEvents lblD30 As System.Windows.Forms.Label
    Friend WithEvents lblD29 As System.Windows.Forms.Label
    Friend WithEvents lblD28 As System.Windows.Forms.Label
    Friend WithEvents lblD27 As System.Windows.Forms.Label
    Friend WithEvents lblD26 As System.Windows.Forms.Label
    Friend WithEvents lblD25 As System.Windows.Forms.Label
    Friend WithEvents lblD24 As System.Windows.Forms.Label
    Friend WithEvents lblD23 As System.Windows.Forms.Label
    Friend WithEvents lblD22 As System.Windows.Forms.Label
    Friend WithEvents lblD21 As System.Windows.Forms.Label
    Friend WithEvents lblD20 As System.Windows.Forms.Label
    Friend WithEvents lblD19 As System.Windows.Forms.Label
    Friend WithEvents lblD18 As System.Windows.Forms.Label
    Friend WithEvents lblD17 As System.Windows.Forms.Label
    Friend WithEvents lblD16 As System.Windows.Forms.Label
    Friend WithEvents lblD15 As System.Windows.Forms.Label
    Friend WithEvents lblD14 As System.Windows.Forms.Label
    Friend WithEvents lblD13 As System.Windows.Forms.Label
    Friend WithEvents lblD12 As System.Windows.Forms.Label
    Friend WithEvents lblD11 As System.Windows.Forms.Label
    Friend WithEvents lblD10 As System.Windows.Forms.Label
    Friend WithEvents lblD9 As System.Windows.Forms.Label
    Friend WithEvents lblD8 As System.Windows.Forms.Label
    Friend WithEvents Back As System.Windows.Forms.Button
    Friend WithEvents Ahead As System.Windows.Forms.Button
    Friend WithEvents lblMonday As System.Windows.Forms.Label
    Friend WithEvents lblTuesday As System.Windows.Forms.Label
    Friend WithEvents lblWednesday As System.Windows.Forms.Label
    Friend WithEvents lblThursday As System.Windows.Forms.Label
    Friend WithEvents lblFriday As System.Windows.Forms.Label
    Friend WithEvents lblSaturday As System.Windows.Forms.Label
    Friend WithEvents lblSunday As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label

End Class
