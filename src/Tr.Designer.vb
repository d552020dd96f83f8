<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class T
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.L_1_0 = New System.Windows.Forms.Label()
        Me.L_1_24 = New System.Windows.Forms.Label()
        Me.L_1_23 = New System.Windows.Forms.Label()
        Me.L_1_22 = New System.Windows.Forms.Label()
        Me.L_1_21 = New System.Windows.Forms.Label()
        Me.L_1_20 = New System.Windows.Forms.Label()
        Me.L_1_19 = New System.Windows.Forms.Label()
        Me.L_1_18 = New System.Windows.Forms.Label()
        Me.L_1_17 = New System.Windows.Forms.Label()
        Me.L_1_16 = New System.Windows.Forms.Label()
        Me.L_1_15 = New System.Windows.Forms.Label()
        Me.L_1_14 = New System.Windows.Forms.Label()
        Me.L_1_13 = New System.Windows.Forms.Label()
        Me.L_1_12 = New System.Windows.Forms.Label()
        Me.L_1_11 = New System.Windows.Forms.Label()
        Me.L_1_10 = New System.Windows.Forms.Label()
        Me.L_1_9 = New System.Windows.Forms.Label()
        Me.L_1_8 = New System.Windows.Forms.Label()
        Me.L_1_7 = New System.Windows.Forms.Label()
        Me.L_1_6 = New System.Windows.Forms.Label()
        Me.L_1_5 = New System.Windows.Forms.Label()
        Me.L_1_4 = New System.Windows.Forms.Label()
        Me.L_1_3 = New System.Windows.Forms.Label()
        Me.L_1_2 = New System.Windows.Forms.Label()
        Me.L_1_1 = New System.Windows.Forms.Label()
        Me.L_CountHold = New System.Windows.Forms.Label()
        Me.L_Count = New System.Windows.Forms.Label()
        Me.L_00 = New System.Windows.Forms.Label()
        Me.L_24 = New System.Windows.Forms.Label()
        Me.L_23 = New System.Windows.Forms.Label()
        Me.L_22 = New System.Windows.Forms.Label()
        Me.L_21 = New System.Windows.Forms.Label()
        Me.L_20 = New System.Windows.Forms.Label()
        Me.L_19 = New System.Windows.Forms.Label()
        Me.L_18 = New System.Windows.Forms.Label()
        Me.L_17 = New System.Windows.Forms.Label()
        Me.L_16 = New System.Windows.Forms.Label()
        Me.L_15 = New System.Windows.Forms.Label()
        Me.L_14 = New System.Windows.Forms.Label()
        Me.L_13 = New System.Windows.Forms.Label()
        Me.L_12 = New System.Windows.Forms.Label()
        Me.L_11 = New System.Windows.Forms.Label()
        Me.L_10 = New System.Windows.Forms.Label()
        Me.L_09 = New System.Windows.Forms.Label()
        Me.L_08 = New System.Windows.Forms.Label()
        Me.L_07 = New System.Windows.Forms.Label()
        Me.L_06 = New System.Windows.Forms.Label()
        Me.L_05 = New System.Windows.Forms.Label()
        Me.L_04 = New System.Windows.Forms.Label()
        Me.L_03 = New System.Windows.Forms.Label()
        Me.L_02 = New System.Windows.Forms.Label()
        Me.L_01 = New System.Windows.Forms.Label()
        Me.L_2_0 = New System.Windows.Forms.Label()
        Me.L_2_24 = New System.Windows.Forms.Label()
        Me.L_2_23 = New System.Windows.Forms.Label()
        Me.L_2_22 = New System.Windows.Forms.Label()
        Me.L_2_21 = New System.Windows.Forms.Label()
        Me.L_2_20 = New System.Windows.Forms.Label()
        Me.L_2_19 = New System.Windows.Forms.Label()
        Me.L_2_18 = New System.Windows.Forms.Label()
        Me.L_2_17 = New System.Windows.Forms.Label()
        Me.L_2_16 = New System.Windows.Forms.Label()
        Me.L_2_15 = New System.Windows.Forms.Label()
        Me.L_2_14 = New System.Windows.Forms.Label()
        Me.L_2_13 = New System.Windows.Forms.Label()
        Me.L_2_12 = New System.Windows.Forms.Label()
        Me.L_2_11 = New System.Windows.Forms.Label()
        Me.L_2_10 = New System.Windows.Forms.Label()
        Me.L_2_9 = New System.Windows.Forms.Label()
        Me.L_2_8 = New System.Windows.Forms.Label()
        Me.L_2_7 = New System.Windows.Forms.Label()
        Me.L_2_6 = New System.Windows.Forms.Label()
        Me.L_2_5 = New System.Windows.Forms.Label()
        Me.L_2_4 = New System.Windows.Forms.Label()
        Me.L_2_3 = New System.Windows.Forms.Label()
        Me.L_2_2 = New System.Windows.Forms.Label()
        Me.L_2_1 = New System.Windows.Forms.Label()
        Me.L_3_0 = New System.Windows.Forms.Label()
        Me.L_3_24 = New System.Windows.Forms.Label()
        Me.L_3_23 = New System.Windows.Forms.Label()
        Me.L_3_22 = New System.Windows.Forms.Label()
        Me.L_3_21 = New System.Windows.Forms.Label()
        Me.L_3_20 = New System.Windows.Forms.Label()
        Me.L_3_19 = New System.Windows.Forms.Label()
        Me.L_3_18 = New System.Windows.Forms.Label()
        Me.L_3_17 = New System.Windows.Forms.Label()
        Me.L_3_16 = New System.Windows.Forms.Label()
        Me.L_3_15 = New System.Windows.Forms.Label()
        Me.L_3_14 = New System.Windows.Forms.Label()
        Me.L_3_13 = New System.Windows.Forms.Label()
        Me.L_3_12 = New System.Windows.Forms.Label()
        Me.L_3_11 = New System.Windows.Forms.Label()
        Me.L_3_10 = New System.Windows.Forms.Label()
        Me.L_3_9 = New System.Windows.Forms.Label()
        Me.L_3_8 = New System.Windows.Forms.Label()
        Me.L_3_7 = New System.Windows.Forms.Label()
        Me.L_3_6 = New System.Windows.Forms.Label()
        Me.L_3_5 = New System.Windows.Forms.Label()
        Me.L_3_4 = New System.Windows.Forms.Label()
        Me.L_3_3 = New System.Windows.Forms.Label()
        Me.L_3_2 = New System.Windows.Forms.Label()
        Me.L_3_1 = New System.Windows.Forms.Label()
        Me.L_4_0 = New System.Windows.Forms.Label()
        Me.L_4_24 = New System.Windows.Forms.Label()
        Me.L_4_23 = New System.Windows.Forms.Label()
        Me.L_4_22 = New System.Windows.Forms.Label()
        Me.L_4_21 = New System.Windows.Forms.Label()
        Me.L_4_20 = New System.Windows.Forms.Label()
        Me.L_4_19 = New System.Windows.Forms.Label()
        Me.L_4_18 = New System.Windows.Forms.Label()
        Me.L_4_17 = New System.Windows.Forms.Label()
        Me.L_4_16 = New System.Windows.Forms.Label()
        Me.L_4_15 = New System.Windows.Forms.Label()
        Me.L_4_14 = New System.Windows.Forms.Label()
        Me.L_4_13 = New System.Windows.Forms.Label()
        Me.L_4_12 = New System.Windows.Forms.Label()
        Me.L_4_11 = New System.Windows.Forms.Label()
        Me.L_4_10 = New System.Windows.Forms.Label()
        Me.L_4_9 = New System.Windows.Forms.Label()
        Me.L_4_8 = New System.Windows.Forms.Label()
        Me.L_4_7 = New System.Windows.Forms.Label()
        Me.L_4_6 = New System.Windows.Forms.Label()
        Me.L_4_5 = New System.Windows.Forms.Label()
        Me.L_4_4 = New System.Windows.Forms.Label()
        Me.L_4_3 = New System.Windows.Forms.Label()
        Me.L_4_2 = New System.Windows.Forms.Label()
        Me.L_4_1 = New System.Windows.Forms.Label()
        Me.L_5_0 = New System.Windows.Forms.Label()
        Me.L_5_24 = New System.Windows.Forms.Label()
        Me.L_5_23 = New System.Windows.Forms.Label()
        Me.L_5_22 = New System.Windows.Forms.Label()
        Me.L_5_21 = New System.Windows.Forms.Label()
        Me.L_5_20 = New System.Windows.Forms.Label()
        Me.L_5_19 = New System.Windows.Forms.Label()
        Me.L_5_18 = New System.Windows.Forms.Label()
        Me.L_5_17 = New System.Windows.Forms.Label()
        Me.L_5_16 = New System.Windows.Forms.Label()
        Me.L_5_15 = New System.Windows.Forms.Label()
        Me.L_5_14 = New System.Windows.Forms.Label()
        Me.L_5_13 = New System.Windows.Forms.Label()
        Me.L_5_12 = New System.Windows.Forms.Label()
        Me.L_5_11 = New System.Windows.Forms.Label()
        Me.L_5_10 = New System.Windows.Forms.Label()
        Me.L_5_9 = New System.Windows.Forms.Label()
        Me.L_5_8 = New System.Windows.Forms.Label()
        Me.L_5_7 = New System.Windows.Forms.Label()
        Me.L_5_6 = New System.Windows.Forms.Label()
        Me.L_5_5 = New System.Windows.Forms.Label()
        Me.L_5_4 = New System.Windows.Forms.Label()
        Me.L_5_3 = New System.Windows.Forms.Label()
        Me.L_5_2 = New System.Windows.Forms.Label()
        Me.L_5_1 = New System.Windows.Forms.Label()
        Me.L_AC = New System.Windows.Forms.Label()
        Me.L_Channel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(25, 360)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 25)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Hold"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'L_1_0
        '
        Me.L_1_0.AutoSize = True
        Me.L_1_0.Location = New System.Drawing.Point(26, 9)
        Me.L_1_0.Name = "L_1_0"
        Me.L_1_0.Size = New System.Drawing.Size(63, 14)
        Me.L_1_0.TabIndex = 50
        Me.L_1_0.Text = "Zeile 00"
        '
        'L_1_24
        '
        Me.L_1_24.AutoSize = True
        Me.L_1_24.Location = New System.Drawing.Point(26, 345)
        Me.L_1_24.Name = "L_1_24"
        Me.L_1_24.Size = New System.Drawing.Size(63, 14)
        Me.L_1_24.TabIndex = 49
        Me.L_1_24.Text = "Zeile 24"
        '
        'L_1_23
        '
        Me.L_1_23.AutoSize = True
        Me.L_1_23.Location = New System.Drawing.Point(26, 331)
        Me.L_1_23.Name = "L_1_23"
        Me.L_1_23.Size = New System.Drawing.Size(63, 14)
        Me.L_1_23.TabIndex = 48
        Me.L_1_23.Text = "Zeile 23"
        '
        'L_1_22
        '
        Me.L_1_22.AutoSize = True
        Me.L_1_22.Location = New System.Drawing.Point(26, 317)
        Me.L_1_22.Name = "L_1_22"
        Me.L_1_22.Size = New System.Drawing.Size(63, 14)
        Me.L_1_22.TabIndex = 47
        Me.L_1_22.Text = "Zeile 22"
        '
        'L_1_21
        '
        Me.L_1_21.AutoSize = True
        Me.L_1_21.Location = New System.Drawing.Point(26, 303)
        Me.L_1_21.Name = "L_1_21"
        Me.L_1_21.Size = New System.Drawing.Size(63, 14)
        Me.L_1_21.TabIndex = 46
        Me.L_1_21.Text = "Zeile 21"
        '
        'L_1_20
        '
        Me.L_1_20.AutoSize = True
        Me.L_1_20.Location = New System.Drawing.Point(26, 289)
        Me.L_1_20.Name = "L_1_20"
        Me.L_1_20.Size = New System.Drawing.Size(63, 14)
        Me.L_1_20.TabIndex = 45
        Me.L_1_20.Text = "Zeile 20"
        '
        'L_1_19
        '
        Me.L_1_19.AutoSize = True
        Me.L_1_19.Location = New System.Drawing.Point(26, 275)
        Me.L_1_19.Name = "L_1_19"
        Me.L_1_19.Size = New System.Drawing.Size(63, 14)
        Me.L_1_19.TabIndex = 44
        Me.L_1_19.Text = "Zeile 19"
        '
        'L_1_18
        '
        Me.L_1_18.AutoSize = True
        Me.L_1_18.Location = New System.Drawing.Point(27, 261)
        Me.L_1_18.Name = "L_1_18"
        Me.L_1_18.Size = New System.Drawing.Size(63, 14)
        Me.L_1_18.TabIndex = 43
        Me.L_1_18.Text = "Zeile 18"
        '
        'L_1_17
        '
        Me.L_1_17.AutoSize = True
        Me.L_1_17.Location = New System.Drawing.Point(26, 247)
        Me.L_1_17.Name = "L_1_17"
        Me.L_1_17.Size = New System.Drawing.Size(63, 14)
        Me.L_1_17.TabIndex = 42
        Me.L_1_17.Text = "Zeile 17"
        '
        'L_1_16
        '
        Me.L_1_16.AutoSize = True
        Me.L_1_16.Location = New System.Drawing.Point(26, 233)
        Me.L_1_16.Name = "L_1_16"
        Me.L_1_16.Size = New System.Drawing.Size(63, 14)
        Me.L_1_16.TabIndex = 41
        Me.L_1_16.Text = "Zeile 16"
        '
        'L_1_15
        '
        Me.L_1_15.AutoSize = True
        Me.L_1_15.Location = New System.Drawing.Point(26, 219)
        Me.L_1_15.Name = "L_1_15"
        Me.L_1_15.Size = New System.Drawing.Size(63, 14)
        Me.L_1_15.TabIndex = 40
        Me.L_1_15.Text = "Zeile 15"
        '
        'L_1_14
        '
        Me.L_1_14.AutoSize = True
        Me.L_1_14.Location = New System.Drawing.Point(26, 205)
        Me.L_1_14.Name = "L_1_14"
        Me.L_1_14.Size = New System.Drawing.Size(63, 14)
        Me.L_1_14.TabIndex = 39
        Me.L_1_14.Text = "Zeile 14"
        '
        'L_1_13
        '
        Me.L_1_13.AutoSize = True
        Me.L_1_13.Location = New System.Drawing.Point(26, 191)
        Me.L_1_13.Name = "L_1_13"
        Me.L_1_13.Size = New System.Drawing.Size(63, 14)
        Me.L_1_13.TabIndex = 38
        Me.L_1_13.Text = "Zeile 13"
        '
        'L_1_12
        '
        Me.L_1_12.AutoSize = True
        Me.L_1_12.Location = New System.Drawing.Point(26, 177)
        Me.L_1_12.Name = "L_1_12"
        Me.L_1_12.Size = New System.Drawing.Size(63, 14)
        Me.L_1_12.TabIndex = 37
        Me.L_1_12.Text = "Zeile 12"
        '
        'L_1_11
        '
        Me.L_1_11.AutoSize = True
        Me.L_1_11.Location = New System.Drawing.Point(26, 163)
        Me.L_1_11.Name = "L_1_11"
        Me.L_1_11.Size = New System.Drawing.Size(63, 14)
        Me.L_1_11.TabIndex = 36
        Me.L_1_11.Text = "Zeile 11"
        '
        'L_1_10
        '
        Me.L_1_10.AutoSize = True
        Me.L_1_10.Location = New System.Drawing.Point(26, 149)
        Me.L_1_10.Name = "L_1_10"
        Me.L_1_10.Size = New System.Drawing.Size(63, 14)
        Me.L_1_10.TabIndex = 35
        Me.L_1_10.Text = "Zeile 10"
        '
        'L_1_9
        '
        Me.L_1_9.AutoSize = True
        Me.L_1_9.Location = New System.Drawing.Point(26, 135)
        Me.L_1_9.Name = "L_1_9"
        Me.L_1_9.Size = New System.Drawing.Size(63, 14)
        Me.L_1_9.TabIndex = 34
        Me.L_1_9.Text = "Zeile 09"
        '
        'L_1_8
        '
        Me.L_1_8.AutoSize = True
        Me.L_1_8.Location = New System.Drawing.Point(26, 121)
        Me.L_1_8.Name = "L_1_8"
        Me.L_1_8.Size = New System.Drawing.Size(63, 14)
        Me.L_1_8.TabIndex = 33
        Me.L_1_8.Text = "Zeile 08"
        '
        'L_1_7
        '
        Me.L_1_7.AutoSize = True
        Me.L_1_7.Location = New System.Drawing.Point(26, 107)
        Me.L_1_7.Name = "L_1_7"
        Me.L_1_7.Size = New System.Drawing.Size(63, 14)
        Me.L_1_7.TabIndex = 32
        Me.L_1_7.Text = "Zeile 07"
        '
        'L_1_6
        '
        Me.L_1_6.AutoSize = True
        Me.L_1_6.Location = New System.Drawing.Point(26, 93)
        Me.L_1_6.Name = "L_1_6"
        Me.L_1_6.Size = New System.Drawing.Size(63, 14)
        Me.L_1_6.TabIndex = 31
        Me.L_1_6.Text = "Zeile 06"
        '
        'L_1_5
        '
        Me.L_1_5.AutoSize = True
        Me.L_1_5.Location = New System.Drawing.Point(26, 79)
        Me.L_1_5.Name = "L_1_5"
        Me.L_1_5.Size = New System.Drawing.Size(63, 14)
        Me.L_1_5.TabIndex = 30
        Me.L_1_5.Text = "Zeile 05"
        '
        'L_1_4
        '
        Me.L_1_4.AutoSize = True
        Me.L_1_4.Location = New System.Drawing.Point(26, 65)
        Me.L_1_4.Name = "L_1_4"
        Me.L_1_4.Size = New System.Drawing.Size(63, 14)
        Me.L_1_4.TabIndex = 29
        Me.L_1_4.Text = "Zeile 04"
        '
        'L_1_3
        '
        Me.L_1_3.AutoSize = True
        Me.L_1_3.Location = New System.Drawing.Point(26, 51)
        Me.L_1_3.Name = "L_1_3"
        Me.L_1_3.Size = New System.Drawing.Size(63, 14)
        Me.L_1_3.TabIndex = 28
        Me.L_1_3.Text = "Zeile 03"
        '
        'L_1_2
        '
        Me.L_1_2.AutoSize = True
        Me.L_1_2.Location = New System.Drawing.Point(26, 37)
        Me.L_1_2.Name = "L_1_2"
        Me.L_1_2.Size = New System.Drawing.Size(63, 14)
        Me.L_1_2.TabIndex = 27
        Me.L_1_2.Text = "Zeile 02"
        '
        'L_1_1
        '
        Me.L_1_1.AutoSize = True
        Me.L_1_1.Location = New System.Drawing.Point(26, 23)
        Me.L_1_1.Name = "L_1_1"
        Me.L_1_1.Size = New System.Drawing.Size(63, 14)
        Me.L_1_1.TabIndex = 26
        Me.L_1_1.Text = "Zeile 01"
        '
        'L_CountHold
        '
        Me.L_CountHold.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_CountHold.AutoSize = True
        Me.L_CountHold.Location = New System.Drawing.Point(118, 365)
        Me.L_CountHold.Name = "L_CountHold"
        Me.L_CountHold.Size = New System.Drawing.Size(77, 14)
        Me.L_CountHold.TabIndex = 52
        Me.L_CountHold.Text = "Count-Hold"
        '
        'L_Count
        '
        Me.L_Count.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_Count.AutoSize = True
        Me.L_Count.Location = New System.Drawing.Point(218, 365)
        Me.L_Count.Name = "L_Count"
        Me.L_Count.Size = New System.Drawing.Size(42, 14)
        Me.L_Count.TabIndex = 53
        Me.L_Count.Text = "Count"
        '
        'L_00
        '
        Me.L_00.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_00.ForeColor = System.Drawing.Color.Red
        Me.L_00.Location = New System.Drawing.Point(0, 9)
        Me.L_00.Name = "L_00"
        Me.L_00.Size = New System.Drawing.Size(21, 14)
        Me.L_00.TabIndex = 79
        Me.L_00.Text = "0"
        Me.L_00.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_24
        '
        Me.L_24.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_24.ForeColor = System.Drawing.Color.Red
        Me.L_24.Location = New System.Drawing.Point(0, 345)
        Me.L_24.Name = "L_24"
        Me.L_24.Size = New System.Drawing.Size(21, 14)
        Me.L_24.TabIndex = 78
        Me.L_24.Text = "24"
        Me.L_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_23
        '
        Me.L_23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_23.ForeColor = System.Drawing.Color.Red
        Me.L_23.Location = New System.Drawing.Point(0, 331)
        Me.L_23.Name = "L_23"
        Me.L_23.Size = New System.Drawing.Size(21, 14)
        Me.L_23.TabIndex = 77
        Me.L_23.Text = "23"
        Me.L_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_22
        '
        Me.L_22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_22.ForeColor = System.Drawing.Color.Red
        Me.L_22.Location = New System.Drawing.Point(0, 317)
        Me.L_22.Name = "L_22"
        Me.L_22.Size = New System.Drawing.Size(21, 14)
        Me.L_22.TabIndex = 76
        Me.L_22.Text = "22"
        Me.L_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_21
        '
        Me.L_21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_21.ForeColor = System.Drawing.Color.Red
        Me.L_21.Location = New System.Drawing.Point(0, 303)
        Me.L_21.Name = "L_21"
        Me.L_21.Size = New System.Drawing.Size(21, 14)
        Me.L_21.TabIndex = 75
        Me.L_21.Text = "21"
        Me.L_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_20
        '
        Me.L_20.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_20.ForeColor = System.Drawing.Color.Red
        Me.L_20.Location = New System.Drawing.Point(0, 289)
        Me.L_20.Name = "L_20"
        Me.L_20.Size = New System.Drawing.Size(21, 14)
        Me.L_20.TabIndex = 74
        Me.L_20.Text = "20"
        Me.L_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_19
        '
        Me.L_19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_19.ForeColor = System.Drawing.Color.Red
        Me.L_19.Location = New System.Drawing.Point(0, 275)
        Me.L_19.Name = "L_19"
        Me.L_19.Size = New System.Drawing.Size(21, 14)
        Me.L_19.TabIndex = 73
        Me.L_19.Text = "19"
        Me.L_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_18
        '
        Me.L_18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_18.ForeColor = System.Drawing.Color.Red
        Me.L_18.Location = New System.Drawing.Point(0, 261)
        Me.L_18.Name = "L_18"
        Me.L_18.Size = New System.Drawing.Size(21, 14)
        Me.L_18.TabIndex = 72
        Me.L_18.Text = "18"
        Me.L_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_17
        '
        Me.L_17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_17.ForeColor = System.Drawing.Color.Red
        Me.L_17.Location = New System.Drawing.Point(0, 247)
        Me.L_17.Name = "L_17"
        Me.L_17.Size = New System.Drawing.Size(21, 14)
        Me.L_17.TabIndex = 71
        Me.L_17.Text = "17"
        Me.L_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_16
        '
        Me.L_16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_16.ForeColor = System.Drawing.Color.Red
        Me.L_16.Location = New System.Drawing.Point(0, 233)
        Me.L_16.Name = "L_16"
        Me.L_16.Size = New System.Drawing.Size(21, 14)
        Me.L_16.TabIndex = 70
        Me.L_16.Text = "16"
        Me.L_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_15
        '
        Me.L_15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_15.ForeColor = System.Drawing.Color.Red
        Me.L_15.Location = New System.Drawing.Point(0, 219)
        Me.L_15.Name = "L_15"
        Me.L_15.Size = New System.Drawing.Size(21, 14)
        Me.L_15.TabIndex = 69
        Me.L_15.Text = "15"
        Me.L_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_14
        '
        Me.L_14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_14.ForeColor = System.Drawing.Color.Red
        Me.L_14.Location = New System.Drawing.Point(0, 205)
        Me.L_14.Name = "L_14"
        Me.L_14.Size = New System.Drawing.Size(21, 14)
        Me.L_14.TabIndex = 68
        Me.L_14.Text = "14"
        Me.L_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_13
        '
        Me.L_13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_13.ForeColor = System.Drawing.Color.Red
        Me.L_13.Location = New System.Drawing.Point(0, 191)
        Me.L_13.Name = "L_13"
        Me.L_13.Size = New System.Drawing.Size(21, 14)
        Me.L_13.TabIndex = 67
        Me.L_13.Text = "13"
        Me.L_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_12
        '
        Me.L_12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_12.ForeColor = System.Drawing.Color.Red
        Me.L_12.Location = New System.Drawing.Point(0, 177)
        Me.L_12.Name = "L_12"
        Me.L_12.Size = New System.Drawing.Size(21, 14)
        Me.L_12.TabIndex = 66
        Me.L_12.Text = "12"
        Me.L_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_11
        '
        Me.L_11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_11.ForeColor = System.Drawing.Color.Red
        Me.L_11.Location = New System.Drawing.Point(0, 163)
        Me.L_11.Name = "L_11"
        Me.L_11.Size = New System.Drawing.Size(21, 14)
        Me.L_11.TabIndex = 65
        Me.L_11.Text = "11"
        Me.L_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_10
        '
        Me.L_10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_10.ForeColor = System.Drawing.Color.Red
        Me.L_10.Location = New System.Drawing.Point(0, 149)
        Me.L_10.Name = "L_10"
        Me.L_10.Size = New System.Drawing.Size(21, 14)
        Me.L_10.TabIndex = 64
        Me.L_10.Text = "10"
        Me.L_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_09
        '
        Me.L_09.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_09.ForeColor = System.Drawing.Color.Red
        Me.L_09.Location = New System.Drawing.Point(0, 135)
        Me.L_09.Name = "L_09"
        Me.L_09.Size = New System.Drawing.Size(21, 14)
        Me.L_09.TabIndex = 63
        Me.L_09.Text = "9"
        Me.L_09.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_08
        '
        Me.L_08.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_08.ForeColor = System.Drawing.Color.Red
        Me.L_08.Location = New System.Drawing.Point(0, 121)
        Me.L_08.Name = "L_08"
        Me.L_08.Size = New System.Drawing.Size(21, 14)
        Me.L_08.TabIndex = 62
        Me.L_08.Text = "8"
        Me.L_08.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_07
        '
        Me.L_07.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_07.ForeColor = System.Drawing.Color.Red
        Me.L_07.Location = New System.Drawing.Point(0, 107)
        Me.L_07.Name = "L_07"
        Me.L_07.Size = New System.Drawing.Size(21, 14)
        Me.L_07.TabIndex = 61
        Me.L_07.Text = "7"
        Me.L_07.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_06
        '
        Me.L_06.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_06.ForeColor = System.Drawing.Color.Red
        Me.L_06.Location = New System.Drawing.Point(0, 93)
        Me.L_06.Name = "L_06"
        Me.L_06.Size = New System.Drawing.Size(21, 14)
        Me.L_06.TabIndex = 60
        Me.L_06.Text = "6"
        Me.L_06.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_05
        '
        Me.L_05.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_05.ForeColor = System.Drawing.Color.Red
        Me.L_05.Location = New System.Drawing.Point(0, 79)
        Me.L_05.Name = "L_05"
        Me.L_05.Size = New System.Drawing.Size(21, 14)
        Me.L_05.TabIndex = 59
        Me.L_05.Text = "5"
        Me.L_05.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_04
        '
        Me.L_04.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_04.ForeColor = System.Drawing.Color.Red
        Me.L_04.Location = New System.Drawing.Point(0, 65)
        Me.L_04.Name = "L_04"
        Me.L_04.Size = New System.Drawing.Size(21, 14)
        Me.L_04.TabIndex = 58
        Me.L_04.Text = "4"
        Me.L_04.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_03
        '
        Me.L_03.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_03.ForeColor = System.Drawing.Color.Red
        Me.L_03.Location = New System.Drawing.Point(0, 51)
        Me.L_03.Name = "L_03"
        Me.L_03.Size = New System.Drawing.Size(21, 14)
        Me.L_03.TabIndex = 57
        Me.L_03.Text = "3"
        Me.L_03.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_02
        '
        Me.L_02.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_02.ForeColor = System.Drawing.Color.Red
        Me.L_02.Location = New System.Drawing.Point(0, 37)
        Me.L_02.Name = "L_02"
        Me.L_02.Size = New System.Drawing.Size(21, 14)
        Me.L_02.TabIndex = 56
        Me.L_02.Text = "2"
        Me.L_02.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_01
        '
        Me.L_01.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_01.ForeColor = System.Drawing.Color.Red
        Me.L_01.Location = New System.Drawing.Point(0, 23)
        Me.L_01.Name = "L_01"
        Me.L_01.Size = New System.Drawing.Size(21, 14)
        Me.L_01.TabIndex = 55
        Me.L_01.Text = "1"
        Me.L_01.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_2_0
        '
        Me.L_2_0.Location = New System.Drawing.Point(175, 9)
        Me.L_2_0.Name = "L_2_0"
        Me.L_2_0.Size = New System.Drawing.Size(70, 14)
        Me.L_2_0.TabIndex = 104
        Me.L_2_0.Text = "S2 Z00"
        Me.L_2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_0.Visible = False
        '
        'L_2_24
        '
        Me.L_2_24.Location = New System.Drawing.Point(175, 345)
        Me.L_2_24.Name = "L_2_24"
        Me.L_2_24.Size = New System.Drawing.Size(70, 14)
        Me.L_2_24.TabIndex = 103
        Me.L_2_24.Text = "S2 Z24"
        Me.L_2_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_24.Visible = False
        '
        'L_2_23
        '
        Me.L_2_23.Location = New System.Drawing.Point(175, 331)
        Me.L_2_23.Name = "L_2_23"
        Me.L_2_23.Size = New System.Drawing.Size(70, 14)
        Me.L_2_23.TabIndex = 102
        Me.L_2_23.Text = "S2 Z23"
        Me.L_2_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_23.Visible = False
        '
        'L_2_22
        '
        Me.L_2_22.Location = New System.Drawing.Point(175, 317)
        Me.L_2_22.Name = "L_2_22"
        Me.L_2_22.Size = New System.Drawing.Size(70, 14)
        Me.L_2_22.TabIndex = 101
        Me.L_2_22.Text = "S2 Z22"
        Me.L_2_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_22.Visible = False
        '
        'L_2_21
        '
        Me.L_2_21.Location = New System.Drawing.Point(175, 303)
        Me.L_2_21.Name = "L_2_21"
        Me.L_2_21.Size = New System.Drawing.Size(70, 14)
        Me.L_2_21.TabIndex = 100
        Me.L_2_21.Text = "S2 Z21"
        Me.L_2_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_21.Visible = False
        '
        'L_2_20
        '
        Me.L_2_20.Location = New System.Drawing.Point(175, 289)
        Me.L_2_20.Name = "L_2_20"
        Me.L_2_20.Size = New System.Drawing.Size(70, 14)
        Me.L_2_20.TabIndex = 99
        Me.L_2_20.Text = "S2 Z20"
        Me.L_2_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_20.Visible = False
        '
        'L_2_19
        '
        Me.L_2_19.Location = New System.Drawing.Point(175, 275)
        Me.L_2_19.Name = "L_2_19"
        Me.L_2_19.Size = New System.Drawing.Size(70, 14)
        Me.L_2_19.TabIndex = 98
        Me.L_2_19.Text = "S2 Z19"
        Me.L_2_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_19.Visible = False
        '
        'L_2_18
        '
        Me.L_2_18.Location = New System.Drawing.Point(175, 261)
        Me.L_2_18.Name = "L_2_18"
        Me.L_2_18.Size = New System.Drawing.Size(70, 14)
        Me.L_2_18.TabIndex = 97
        Me.L_2_18.Text = "S2 Z18"
        Me.L_2_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_18.Visible = False
        '
        'L_2_17
        '
        Me.L_2_17.Location = New System.Drawing.Point(175, 247)
        Me.L_2_17.Name = "L_2_17"
        Me.L_2_17.Size = New System.Drawing.Size(70, 14)
        Me.L_2_17.TabIndex = 96
        Me.L_2_17.Text = "S2 Z17"
        Me.L_2_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_17.Visible = False
        '
        'L_2_16
        '
        Me.L_2_16.Location = New System.Drawing.Point(175, 233)
        Me.L_2_16.Name = "L_2_16"
        Me.L_2_16.Size = New System.Drawing.Size(70, 14)
        Me.L_2_16.TabIndex = 95
        Me.L_2_16.Text = "S2 Z16"
        Me.L_2_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_16.Visible = False
        '
        'L_2_15
        '
        Me.L_2_15.Location = New System.Drawing.Point(175, 219)
        Me.L_2_15.Name = "L_2_15"
        Me.L_2_15.Size = New System.Drawing.Size(70, 14)
        Me.L_2_15.TabIndex = 94
        Me.L_2_15.Text = "S2 Z15"
        Me.L_2_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_15.Visible = False
        '
        'L_2_14
        '
        Me.L_2_14.Location = New System.Drawing.Point(175, 205)
        Me.L_2_14.Name = "L_2_14"
        Me.L_2_14.Size = New System.Drawing.Size(70, 14)
        Me.L_2_14.TabIndex = 93
        Me.L_2_14.Text = "S2 Z14"
        Me.L_2_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_14.Visible = False
        '
        'L_2_13
        '
        Me.L_2_13.Location = New System.Drawing.Point(175, 191)
        Me.L_2_13.Name = "L_2_13"
        Me.L_2_13.Size = New System.Drawing.Size(70, 14)
        Me.L_2_13.TabIndex = 92
        Me.L_2_13.Text = "S2 Z13"
        Me.L_2_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_13.Visible = False
        '
        'L_2_12
        '
        Me.L_2_12.Location = New System.Drawing.Point(175, 177)
        Me.L_2_12.Name = "L_2_12"
        Me.L_2_12.Size = New System.Drawing.Size(70, 14)
        Me.L_2_12.TabIndex = 91
        Me.L_2_12.Text = "S2 Z12"
        Me.L_2_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_12.Visible = False
        '
        'L_2_11
        '
        Me.L_2_11.Location = New System.Drawing.Point(175, 163)
        Me.L_2_11.Name = "L_2_11"
        Me.L_2_11.Size = New System.Drawing.Size(70, 14)
        Me.L_2_11.TabIndex = 90
        Me.L_2_11.Text = "S2 Z11"
        Me.L_2_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_11.Visible = False
        '
        'L_2_10
        '
        Me.L_2_10.Location = New System.Drawing.Point(175, 149)
        Me.L_2_10.Name = "L_2_10"
        Me.L_2_10.Size = New System.Drawing.Size(70, 14)
        Me.L_2_10.TabIndex = 89
        Me.L_2_10.Text = "S2 Z10"
        Me.L_2_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_10.Visible = False
        '
        'L_2_9
        '
        Me.L_2_9.Location = New System.Drawing.Point(175, 135)
        Me.L_2_9.Name = "L_2_9"
        Me.L_2_9.Size = New System.Drawing.Size(70, 14)
        Me.L_2_9.TabIndex = 88
        Me.L_2_9.Text = "S2 Z09"
        Me.L_2_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_9.Visible = False
        '
        'L_2_8
        '
        Me.L_2_8.Location = New System.Drawing.Point(175, 121)
        Me.L_2_8.Name = "L_2_8"
        Me.L_2_8.Size = New System.Drawing.Size(70, 14)
        Me.L_2_8.TabIndex = 87
        Me.L_2_8.Text = "S2 Z08"
        Me.L_2_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_8.Visible = False
        '
        'L_2_7
        '
        Me.L_2_7.Location = New System.Drawing.Point(175, 107)
        Me.L_2_7.Name = "L_2_7"
        Me.L_2_7.Size = New System.Drawing.Size(70, 14)
        Me.L_2_7.TabIndex = 86
        Me.L_2_7.Text = "S2 Z07"
        Me.L_2_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_7.Visible = False
        '
        'L_2_6
        '
        Me.L_2_6.Location = New System.Drawing.Point(175, 93)
        Me.L_2_6.Name = "L_2_6"
        Me.L_2_6.Size = New System.Drawing.Size(70, 14)
        Me.L_2_6.TabIndex = 85
        Me.L_2_6.Text = "S2 Z06"
        Me.L_2_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_6.Visible = False
        '
        'L_2_5
        '
        Me.L_2_5.Location = New System.Drawing.Point(175, 79)
        Me.L_2_5.Name = "L_2_5"
        Me.L_2_5.Size = New System.Drawing.Size(70, 14)
        Me.L_2_5.TabIndex = 84
        Me.L_2_5.Text = "S2 Z05"
        Me.L_2_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_5.Visible = False
        '
        'L_2_4
        '
        Me.L_2_4.Location = New System.Drawing.Point(175, 65)
        Me.L_2_4.Name = "L_2_4"
        Me.L_2_4.Size = New System.Drawing.Size(70, 14)
        Me.L_2_4.TabIndex = 83
        Me.L_2_4.Text = "S2 Z04"
        Me.L_2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_4.Visible = False
        '
        'L_2_3
        '
        Me.L_2_3.Location = New System.Drawing.Point(175, 51)
        Me.L_2_3.Name = "L_2_3"
        Me.L_2_3.Size = New System.Drawing.Size(70, 14)
        Me.L_2_3.TabIndex = 82
        Me.L_2_3.Text = "S2 Z03"
        Me.L_2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_3.Visible = False
        '
        'L_2_2
        '
        Me.L_2_2.Location = New System.Drawing.Point(175, 37)
        Me.L_2_2.Name = "L_2_2"
        Me.L_2_2.Size = New System.Drawing.Size(70, 14)
        Me.L_2_2.TabIndex = 81
        Me.L_2_2.Text = "S2 Z02"
        Me.L_2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_2.Visible = False
        '
        'L_2_1
        '
        Me.L_2_1.Location = New System.Drawing.Point(175, 23)
        Me.L_2_1.Name = "L_2_1"
        Me.L_2_1.Size = New System.Drawing.Size(70, 14)
        Me.L_2_1.TabIndex = 80
        Me.L_2_1.Text = "S2 Z01"
        Me.L_2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_2_1.Visible = False
        '
        'L_3_0
        '
        Me.L_3_0.Location = New System.Drawing.Point(250, 9)
        Me.L_3_0.Name = "L_3_0"
        Me.L_3_0.Size = New System.Drawing.Size(70, 14)
        Me.L_3_0.TabIndex = 129
        Me.L_3_0.Text = "S3 Z00"
        Me.L_3_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_0.Visible = False
        '
        'L_3_24
        '
        Me.L_3_24.Location = New System.Drawing.Point(250, 345)
        Me.L_3_24.Name = "L_3_24"
        Me.L_3_24.Size = New System.Drawing.Size(70, 14)
        Me.L_3_24.TabIndex = 128
        Me.L_3_24.Text = "S3 Z24"
        Me.L_3_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_24.Visible = False
        '
        'L_3_23
        '
        Me.L_3_23.Location = New System.Drawing.Point(250, 331)
        Me.L_3_23.Name = "L_3_23"
        Me.L_3_23.Size = New System.Drawing.Size(70, 14)
        Me.L_3_23.TabIndex = 127
        Me.L_3_23.Text = "S3 Z23"
        Me.L_3_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_23.Visible = False
        '
        'L_3_22
        '
        Me.L_3_22.Location = New System.Drawing.Point(250, 317)
        Me.L_3_22.Name = "L_3_22"
        Me.L_3_22.Size = New System.Drawing.Size(70, 14)
        Me.L_3_22.TabIndex = 126
        Me.L_3_22.Text = "S3 Z22"
        Me.L_3_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_22.Visible = False
        '
        'L_3_21
        '
        Me.L_3_21.Location = New System.Drawing.Point(250, 303)
        Me.L_3_21.Name = "L_3_21"
        Me.L_3_21.Size = New System.Drawing.Size(70, 14)
        Me.L_3_21.TabIndex = 125
        Me.L_3_21.Text = "S3 Z21"
        Me.L_3_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_21.Visible = False
        '
        'L_3_20
        '
        Me.L_3_20.Location = New System.Drawing.Point(250, 289)
        Me.L_3_20.Name = "L_3_20"
        Me.L_3_20.Size = New System.Drawing.Size(70, 14)
        Me.L_3_20.TabIndex = 124
        Me.L_3_20.Text = "S3 Z20"
        Me.L_3_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_20.Visible = False
        '
        'L_3_19
        '
        Me.L_3_19.Location = New System.Drawing.Point(250, 275)
        Me.L_3_19.Name = "L_3_19"
        Me.L_3_19.Size = New System.Drawing.Size(70, 14)
        Me.L_3_19.TabIndex = 123
        Me.L_3_19.Text = "S3 Z19"
        Me.L_3_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_19.Visible = False
        '
        'L_3_18
        '
        Me.L_3_18.Location = New System.Drawing.Point(250, 261)
        Me.L_3_18.Name = "L_3_18"
        Me.L_3_18.Size = New System.Drawing.Size(70, 14)
        Me.L_3_18.TabIndex = 122
        Me.L_3_18.Text = "S3 Z18"
        Me.L_3_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_18.Visible = False
        '
        'L_3_17
        '
        Me.L_3_17.Location = New System.Drawing.Point(250, 247)
        Me.L_3_17.Name = "L_3_17"
        Me.L_3_17.Size = New System.Drawing.Size(70, 14)
        Me.L_3_17.TabIndex = 121
        Me.L_3_17.Text = "S3 Z17"
        Me.L_3_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_17.Visible = False
        '
        'L_3_16
        '
        Me.L_3_16.Location = New System.Drawing.Point(250, 233)
        Me.L_3_16.Name = "L_3_16"
        Me.L_3_16.Size = New System.Drawing.Size(70, 14)
        Me.L_3_16.TabIndex = 120
        Me.L_3_16.Text = "S3 Z16"
        Me.L_3_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_16.Visible = False
        '
        'L_3_15
        '
        Me.L_3_15.Location = New System.Drawing.Point(250, 219)
        Me.L_3_15.Name = "L_3_15"
        Me.L_3_15.Size = New System.Drawing.Size(70, 14)
        Me.L_3_15.TabIndex = 119
        Me.L_3_15.Text = "S3 Z15"
        Me.L_3_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_15.Visible = False
        '
        'L_3_14
        '
        Me.L_3_14.Location = New System.Drawing.Point(250, 205)
        Me.L_3_14.Name = "L_3_14"
        Me.L_3_14.Size = New System.Drawing.Size(70, 14)
        Me.L_3_14.TabIndex = 118
        Me.L_3_14.Text = "S3 Z14"
        Me.L_3_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_14.Visible = False
        '
        'L_3_13
        '
        Me.L_3_13.Location = New System.Drawing.Point(250, 191)
        Me.L_3_13.Name = "L_3_13"
        Me.L_3_13.Size = New System.Drawing.Size(70, 14)
        Me.L_3_13.TabIndex = 117
        Me.L_3_13.Text = "S3 Z13"
        Me.L_3_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_13.Visible = False
        '
        'L_3_12
        '
        Me.L_3_12.Location = New System.Drawing.Point(250, 177)
        Me.L_3_12.Name = "L_3_12"
        Me.L_3_12.Size = New System.Drawing.Size(70, 14)
        Me.L_3_12.TabIndex = 116
        Me.L_3_12.Text = "S3 Z12"
        Me.L_3_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_12.Visible = False
        '
        'L_3_11
        '
        Me.L_3_11.Location = New System.Drawing.Point(250, 163)
        Me.L_3_11.Name = "L_3_11"
        Me.L_3_11.Size = New System.Drawing.Size(70, 14)
        Me.L_3_11.TabIndex = 115
        Me.L_3_11.Text = "S3 Z11"
        Me.L_3_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_11.Visible = False
        '
        'L_3_10
        '
        Me.L_3_10.Location = New System.Drawing.Point(250, 149)
        Me.L_3_10.Name = "L_3_10"
        Me.L_3_10.Size = New System.Drawing.Size(70, 14)
        Me.L_3_10.TabIndex = 114
        Me.L_3_10.Text = "S3 Z10"
        Me.L_3_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_10.Visible = False
        '
        'L_3_9
        '
        Me.L_3_9.Location = New System.Drawing.Point(250, 135)
        Me.L_3_9.Name = "L_3_9"
        Me.L_3_9.Size = New System.Drawing.Size(70, 14)
        Me.L_3_9.TabIndex = 113
        Me.L_3_9.Text = "S3 Z09"
        Me.L_3_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_9.Visible = False
        '
        'L_3_8
        '
        Me.L_3_8.Location = New System.Drawing.Point(250, 121)
        Me.L_3_8.Name = "L_3_8"
        Me.L_3_8.Size = New System.Drawing.Size(70, 14)
        Me.L_3_8.TabIndex = 112
        Me.L_3_8.Text = "S3 Z08"
        Me.L_3_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_8.Visible = False
        '
        'L_3_7
        '
        Me.L_3_7.Location = New System.Drawing.Point(250, 107)
        Me.L_3_7.Name = "L_3_7"
        Me.L_3_7.Size = New System.Drawing.Size(70, 14)
        Me.L_3_7.TabIndex = 111
        Me.L_3_7.Text = "S3 Z07"
        Me.L_3_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_7.Visible = False
        '
        'L_3_6
        '
        Me.L_3_6.Location = New System.Drawing.Point(250, 93)
        Me.L_3_6.Name = "L_3_6"
        Me.L_3_6.Size = New System.Drawing.Size(70, 14)
        Me.L_3_6.TabIndex = 110
        Me.L_3_6.Text = "S3 Z06"
        Me.L_3_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_6.Visible = False
        '
        'L_3_5
        '
        Me.L_3_5.Location = New System.Drawing.Point(250, 79)
        Me.L_3_5.Name = "L_3_5"
        Me.L_3_5.Size = New System.Drawing.Size(70, 14)
        Me.L_3_5.TabIndex = 109
        Me.L_3_5.Text = "S3 Z05"
        Me.L_3_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_5.Visible = False
        '
        'L_3_4
        '
        Me.L_3_4.Location = New System.Drawing.Point(250, 65)
        Me.L_3_4.Name = "L_3_4"
        Me.L_3_4.Size = New System.Drawing.Size(70, 14)
        Me.L_3_4.TabIndex = 108
        Me.L_3_4.Text = "S3 Z04"
        Me.L_3_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_4.Visible = False
        '
        'L_3_3
        '
        Me.L_3_3.Location = New System.Drawing.Point(250, 51)
        Me.L_3_3.Name = "L_3_3"
        Me.L_3_3.Size = New System.Drawing.Size(70, 14)
        Me.L_3_3.TabIndex = 107
        Me.L_3_3.Text = "S3 Z03"
        Me.L_3_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_3.Visible = False
        '
        'L_3_2
        '
        Me.L_3_2.Location = New System.Drawing.Point(250, 37)
        Me.L_3_2.Name = "L_3_2"
        Me.L_3_2.Size = New System.Drawing.Size(70, 14)
        Me.L_3_2.TabIndex = 106
        Me.L_3_2.Text = "S3 Z02"
        Me.L_3_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_2.Visible = False
        '
        'L_3_1
        '
        Me.L_3_1.Location = New System.Drawing.Point(250, 23)
        Me.L_3_1.Name = "L_3_1"
        Me.L_3_1.Size = New System.Drawing.Size(70, 14)
        Me.L_3_1.TabIndex = 105
        Me.L_3_1.Text = "S3 Z01"
        Me.L_3_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_3_1.Visible = False
        '
        'L_4_0
        '
        Me.L_4_0.Location = New System.Drawing.Point(325, 9)
        Me.L_4_0.Name = "L_4_0"
        Me.L_4_0.Size = New System.Drawing.Size(70, 14)
        Me.L_4_0.TabIndex = 154
        Me.L_4_0.Text = "S4 Z00"
        Me.L_4_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_0.Visible = False
        '
        'L_4_24
        '
        Me.L_4_24.Location = New System.Drawing.Point(325, 345)
        Me.L_4_24.Name = "L_4_24"
        Me.L_4_24.Size = New System.Drawing.Size(70, 14)
        Me.L_4_24.TabIndex = 153
        Me.L_4_24.Text = "S4 Z24"
        Me.L_4_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_24.Visible = False
        '
        'L_4_23
        '
        Me.L_4_23.Location = New System.Drawing.Point(325, 331)
        Me.L_4_23.Name = "L_4_23"
        Me.L_4_23.Size = New System.Drawing.Size(70, 14)
        Me.L_4_23.TabIndex = 152
        Me.L_4_23.Text = "S4 Z23"
        Me.L_4_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_23.Visible = False
        '
        'L_4_22
        '
        Me.L_4_22.Location = New System.Drawing.Point(325, 317)
        Me.L_4_22.Name = "L_4_22"
        Me.L_4_22.Size = New System.Drawing.Size(70, 14)
        Me.L_4_22.TabIndex = 151
        Me.L_4_22.Text = "S4 Z22"
        Me.L_4_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_22.Visible = False
        '
        'L_4_21
        '
        Me.L_4_21.Location = New System.Drawing.Point(325, 303)
        Me.L_4_21.Name = "L_4_21"
        Me.L_4_21.Size = New System.Drawing.Size(70, 14)
        Me.L_4_21.TabIndex = 150
        Me.L_4_21.Text = "S4 Z21"
        Me.L_4_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_21.Visible = False
        '
        'L_4_20
        '
        Me.L_4_20.Location = New System.Drawing.Point(325, 289)
        Me.L_4_20.Name = "L_4_20"
        Me.L_4_20.Size = New System.Drawing.Size(70, 14)
        Me.L_4_20.TabIndex = 149
        Me.L_4_20.Text = "S4 Z20"
        Me.L_4_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_20.Visible = False
        '
        'L_4_19
        '
        Me.L_4_19.Location = New System.Drawing.Point(325, 275)
        Me.L_4_19.Name = "L_4_19"
        Me.L_4_19.Size = New System.Drawing.Size(70, 14)
        Me.L_4_19.TabIndex = 148
        Me.L_4_19.Text = "S4 Z19"
        Me.L_4_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_19.Visible = False
        '
        'L_4_18
        '
        Me.L_4_18.Location = New System.Drawing.Point(325, 261)
        Me.L_4_18.Name = "L_4_18"
        Me.L_4_18.Size = New System.Drawing.Size(70, 14)
        Me.L_4_18.TabIndex = 147
        Me.L_4_18.Text = "S4 Z18"
        Me.L_4_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_18.Visible = False
        '
        'L_4_17
        '
        Me.L_4_17.Location = New System.Drawing.Point(325, 247)
        Me.L_4_17.Name = "L_4_17"
        Me.L_4_17.Size = New System.Drawing.Size(70, 14)
        Me.L_4_17.TabIndex = 146
        Me.L_4_17.Text = "S4 Z17"
        Me.L_4_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_17.Visible = False
        '
        'L_4_16
        '
        Me.L_4_16.Location = New System.Drawing.Point(325, 233)
        Me.L_4_16.Name = "L_4_16"
        Me.L_4_16.Size = New System.Drawing.Size(70, 14)
        Me.L_4_16.TabIndex = 145
        Me.L_4_16.Text = "S4 Z16"
        Me.L_4_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_16.Visible = False
        '
        'L_4_15
        '
        Me.L_4_15.Location = New System.Drawing.Point(325, 219)
        Me.L_4_15.Name = "L_4_15"
        Me.L_4_15.Size = New System.Drawing.Size(70, 14)
        Me.L_4_15.TabIndex = 144
        Me.L_4_15.Text = "S4 Z15"
        Me.L_4_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_15.Visible = False
        '
        'L_4_14
        '
        Me.L_4_14.Location = New System.Drawing.Point(325, 205)
        Me.L_4_14.Name = "L_4_14"
        Me.L_4_14.Size = New System.Drawing.Size(70, 14)
        Me.L_4_14.TabIndex = 143
        Me.L_4_14.Text = "S4 Z14"
        Me.L_4_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_14.Visible = False
        '
        'L_4_13
        '
        Me.L_4_13.Location = New System.Drawing.Point(325, 191)
        Me.L_4_13.Name = "L_4_13"
        Me.L_4_13.Size = New System.Drawing.Size(70, 14)
        Me.L_4_13.TabIndex = 142
        Me.L_4_13.Text = "S4 Z13"
        Me.L_4_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_13.Visible = False
        '
        'L_4_12
        '
        Me.L_4_12.Location = New System.Drawing.Point(325, 177)
        Me.L_4_12.Name = "L_4_12"
        Me.L_4_12.Size = New System.Drawing.Size(70, 14)
        Me.L_4_12.TabIndex = 141
        Me.L_4_12.Text = "S4 Z12"
        Me.L_4_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_12.Visible = False
        '
        'L_4_11
        '
        Me.L_4_11.Location = New System.Drawing.Point(325, 163)
        Me.L_4_11.Name = "L_4_11"
        Me.L_4_11.Size = New System.Drawing.Size(70, 14)
        Me.L_4_11.TabIndex = 140
        Me.L_4_11.Text = "S4 Z11"
        Me.L_4_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_11.Visible = False
        '
        'L_4_10
        '
        Me.L_4_10.Location = New System.Drawing.Point(325, 149)
        Me.L_4_10.Name = "L_4_10"
        Me.L_4_10.Size = New System.Drawing.Size(70, 14)
        Me.L_4_10.TabIndex = 139
        Me.L_4_10.Text = "S4 Z10"
        Me.L_4_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_10.Visible = False
        '
        'L_4_9
        '
        Me.L_4_9.Location = New System.Drawing.Point(325, 135)
        Me.L_4_9.Name = "L_4_9"
        Me.L_4_9.Size = New System.Drawing.Size(70, 14)
        Me.L_4_9.TabIndex = 138
        Me.L_4_9.Text = "S4 Z09"
        Me.L_4_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_9.Visible = False
        '
        'L_4_8
        '
        Me.L_4_8.Location = New System.Drawing.Point(325, 121)
        Me.L_4_8.Name = "L_4_8"
        Me.L_4_8.Size = New System.Drawing.Size(70, 14)
        Me.L_4_8.TabIndex = 137
        Me.L_4_8.Text = "S4 Z08"
        Me.L_4_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_8.Visible = False
        '
        'L_4_7
        '
        Me.L_4_7.Location = New System.Drawing.Point(325, 107)
        Me.L_4_7.Name = "L_4_7"
        Me.L_4_7.Size = New System.Drawing.Size(70, 14)
        Me.L_4_7.TabIndex = 136
        Me.L_4_7.Text = "S4 Z07"
        Me.L_4_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_7.Visible = False
        '
        'L_4_6
        '
        Me.L_4_6.Location = New System.Drawing.Point(325, 93)
        Me.L_4_6.Name = "L_4_6"
        Me.L_4_6.Size = New System.Drawing.Size(70, 14)
        Me.L_4_6.TabIndex = 135
        Me.L_4_6.Text = "S4 Z06"
        Me.L_4_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_6.Visible = False
        '
        'L_4_5
        '
        Me.L_4_5.Location = New System.Drawing.Point(325, 79)
        Me.L_4_5.Name = "L_4_5"
        Me.L_4_5.Size = New System.Drawing.Size(70, 14)
        Me.L_4_5.TabIndex = 134
        Me.L_4_5.Text = "S4 Z05"
        Me.L_4_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_5.Visible = False
        '
        'L_4_4
        '
        Me.L_4_4.Location = New System.Drawing.Point(325, 65)
        Me.L_4_4.Name = "L_4_4"
        Me.L_4_4.Size = New System.Drawing.Size(70, 14)
        Me.L_4_4.TabIndex = 133
        Me.L_4_4.Text = "S4 Z04"
        Me.L_4_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_4.Visible = False
        '
        'L_4_3
        '
        Me.L_4_3.Location = New System.Drawing.Point(325, 51)
        Me.L_4_3.Name = "L_4_3"
        Me.L_4_3.Size = New System.Drawing.Size(70, 14)
        Me.L_4_3.TabIndex = 132
        Me.L_4_3.Text = "S4 Z03"
        Me.L_4_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_3.Visible = False
        '
        'L_4_2
        '
        Me.L_4_2.Location = New System.Drawing.Point(325, 37)
        Me.L_4_2.Name = "L_4_2"
        Me.L_4_2.Size = New System.Drawing.Size(70, 14)
        Me.L_4_2.TabIndex = 131
        Me.L_4_2.Text = "S4 Z02"
        Me.L_4_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_2.Visible = False
        '
        'L_4_1
        '
        Me.L_4_1.Location = New System.Drawing.Point(325, 23)
        Me.L_4_1.Name = "L_4_1"
        Me.L_4_1.Size = New System.Drawing.Size(70, 14)
        Me.L_4_1.TabIndex = 130
        Me.L_4_1.Text = "S4 Z01"
        Me.L_4_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_4_1.Visible = False
        '
        'L_5_0
        '
        Me.L_5_0.Location = New System.Drawing.Point(400, 9)
        Me.L_5_0.Name = "L_5_0"
        Me.L_5_0.Size = New System.Drawing.Size(70, 14)
        Me.L_5_0.TabIndex = 179
        Me.L_5_0.Text = "S5 Z00"
        Me.L_5_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_0.Visible = False
        '
        'L_5_24
        '
        Me.L_5_24.Location = New System.Drawing.Point(400, 345)
        Me.L_5_24.Name = "L_5_24"
        Me.L_5_24.Size = New System.Drawing.Size(70, 14)
        Me.L_5_24.TabIndex = 178
        Me.L_5_24.Text = "S5 Z24"
        Me.L_5_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_24.Visible = False
        '
        'L_5_23
        '
        Me.L_5_23.Location = New System.Drawing.Point(400, 331)
        Me.L_5_23.Name = "L_5_23"
        Me.L_5_23.Size = New System.Drawing.Size(70, 14)
        Me.L_5_23.TabIndex = 177
        Me.L_5_23.Text = "S5 Z23"
        Me.L_5_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_23.Visible = False
        '
        'L_5_22
        '
        Me.L_5_22.Location = New System.Drawing.Point(400, 317)
        Me.L_5_22.Name = "L_5_22"
        Me.L_5_22.Size = New System.Drawing.Size(70, 14)
        Me.L_5_22.TabIndex = 176
        Me.L_5_22.Text = "S5 Z22"
        Me.L_5_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_22.Visible = False
        '
        'L_5_21
        '
        Me.L_5_21.Location = New System.Drawing.Point(400, 303)
        Me.L_5_21.Name = "L_5_21"
        Me.L_5_21.Size = New System.Drawing.Size(70, 14)
        Me.L_5_21.TabIndex = 175
        Me.L_5_21.Text = "S5 Z21"
        Me.L_5_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_21.Visible = False
        '
        'L_5_20
        '
        Me.L_5_20.Location = New System.Drawing.Point(400, 289)
        Me.L_5_20.Name = "L_5_20"
        Me.L_5_20.Size = New System.Drawing.Size(70, 14)
        Me.L_5_20.TabIndex = 174
        Me.L_5_20.Text = "S5 Z20"
        Me.L_5_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_20.Visible = False
        '
        'L_5_19
        '
        Me.L_5_19.Location = New System.Drawing.Point(400, 275)
        Me.L_5_19.Name = "L_5_19"
        Me.L_5_19.Size = New System.Drawing.Size(70, 14)
        Me.L_5_19.TabIndex = 173
        Me.L_5_19.Text = "S5 Z19"
        Me.L_5_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_19.Visible = False
        '
        'L_5_18
        '
        Me.L_5_18.Location = New System.Drawing.Point(400, 261)
        Me.L_5_18.Name = "L_5_18"
        Me.L_5_18.Size = New System.Drawing.Size(70, 14)
        Me.L_5_18.TabIndex = 172
        Me.L_5_18.Text = "S5 Z18"
        Me.L_5_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_18.Visible = False
        '
        'L_5_17
        '
        Me.L_5_17.Location = New System.Drawing.Point(400, 247)
        Me.L_5_17.Name = "L_5_17"
        Me.L_5_17.Size = New System.Drawing.Size(70, 14)
        Me.L_5_17.TabIndex = 171
        Me.L_5_17.Text = "S5 Z17"
        Me.L_5_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_17.Visible = False
        '
        'L_5_16
        '
        Me.L_5_16.Location = New System.Drawing.Point(400, 233)
        Me.L_5_16.Name = "L_5_16"
        Me.L_5_16.Size = New System.Drawing.Size(70, 14)
        Me.L_5_16.TabIndex = 170
        Me.L_5_16.Text = "S5 Z16"
        Me.L_5_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_16.Visible = False
        '
        'L_5_15
        '
        Me.L_5_15.Location = New System.Drawing.Point(400, 219)
        Me.L_5_15.Name = "L_5_15"
        Me.L_5_15.Size = New System.Drawing.Size(70, 14)
        Me.L_5_15.TabIndex = 169
        Me.L_5_15.Text = "S5 Z15"
        Me.L_5_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_15.Visible = False
        '
        'L_5_14
        '
        Me.L_5_14.Location = New System.Drawing.Point(400, 205)
        Me.L_5_14.Name = "L_5_14"
        Me.L_5_14.Size = New System.Drawing.Size(70, 14)
        Me.L_5_14.TabIndex = 168
        Me.L_5_14.Text = "S5 Z14"
        Me.L_5_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_14.Visible = False
        '
        'L_5_13
        '
        Me.L_5_13.Location = New System.Drawing.Point(400, 191)
        Me.L_5_13.Name = "L_5_13"
        Me.L_5_13.Size = New System.Drawing.Size(70, 14)
        Me.L_5_13.TabIndex = 167
        Me.L_5_13.Text = "S5 Z13"
        Me.L_5_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_13.Visible = False
        '
        'L_5_12
        '
        Me.L_5_12.Location = New System.Drawing.Point(400, 177)
        Me.L_5_12.Name = "L_5_12"
        Me.L_5_12.Size = New System.Drawing.Size(70, 14)
        Me.L_5_12.TabIndex = 166
        Me.L_5_12.Text = "S5 Z12"
        Me.L_5_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_12.Visible = False
        '
        'L_5_11
        '
        Me.L_5_11.Location = New System.Drawing.Point(400, 163)
        Me.L_5_11.Name = "L_5_11"
        Me.L_5_11.Size = New System.Drawing.Size(70, 14)
        Me.L_5_11.TabIndex = 165
        Me.L_5_11.Text = "S5 Z11"
        Me.L_5_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_11.Visible = False
        '
        'L_5_10
        '
        Me.L_5_10.Location = New System.Drawing.Point(400, 149)
        Me.L_5_10.Name = "L_5_10"
        Me.L_5_10.Size = New System.Drawing.Size(70, 14)
        Me.L_5_10.TabIndex = 164
        Me.L_5_10.Text = "S5 Z10"
        Me.L_5_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_10.Visible = False
        '
        'L_5_9
        '
        Me.L_5_9.Location = New System.Drawing.Point(400, 135)
        Me.L_5_9.Name = "L_5_9"
        Me.L_5_9.Size = New System.Drawing.Size(70, 14)
        Me.L_5_9.TabIndex = 163
        Me.L_5_9.Text = "S5 Z09"
        Me.L_5_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_9.Visible = False
        '
        'L_5_8
        '
        Me.L_5_8.Location = New System.Drawing.Point(400, 121)
        Me.L_5_8.Name = "L_5_8"
        Me.L_5_8.Size = New System.Drawing.Size(70, 14)
        Me.L_5_8.TabIndex = 162
        Me.L_5_8.Text = "S5 Z08"
        Me.L_5_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_8.Visible = False
        '
        'L_5_7
        '
        Me.L_5_7.Location = New System.Drawing.Point(400, 107)
        Me.L_5_7.Name = "L_5_7"
        Me.L_5_7.Size = New System.Drawing.Size(70, 14)
        Me.L_5_7.TabIndex = 161
        Me.L_5_7.Text = "S5 Z07"
        Me.L_5_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_7.Visible = False
        '
        'L_5_6
        '
        Me.L_5_6.Location = New System.Drawing.Point(400, 93)
        Me.L_5_6.Name = "L_5_6"
        Me.L_5_6.Size = New System.Drawing.Size(70, 14)
        Me.L_5_6.TabIndex = 160
        Me.L_5_6.Text = "S5 Z06"
        Me.L_5_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_6.Visible = False
        '
        'L_5_5
        '
        Me.L_5_5.Location = New System.Drawing.Point(400, 79)
        Me.L_5_5.Name = "L_5_5"
        Me.L_5_5.Size = New System.Drawing.Size(70, 14)
        Me.L_5_5.TabIndex = 159
        Me.L_5_5.Text = "S5 Z05"
        Me.L_5_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_5.Visible = False
        '
        'L_5_4
        '
        Me.L_5_4.Location = New System.Drawing.Point(400, 65)
        Me.L_5_4.Name = "L_5_4"
        Me.L_5_4.Size = New System.Drawing.Size(70, 14)
        Me.L_5_4.TabIndex = 158
        Me.L_5_4.Text = "S5 Z04"
        Me.L_5_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_4.Visible = False
        '
        'L_5_3
        '
        Me.L_5_3.Location = New System.Drawing.Point(400, 51)
        Me.L_5_3.Name = "L_5_3"
        Me.L_5_3.Size = New System.Drawing.Size(70, 14)
        Me.L_5_3.TabIndex = 157
        Me.L_5_3.Text = "S5 Z03"
        Me.L_5_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_3.Visible = False
        '
        'L_5_2
        '
        Me.L_5_2.Location = New System.Drawing.Point(400, 37)
        Me.L_5_2.Name = "L_5_2"
        Me.L_5_2.Size = New System.Drawing.Size(70, 14)
        Me.L_5_2.TabIndex = 156
        Me.L_5_2.Text = "S5 Z02"
        Me.L_5_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_2.Visible = False
        '
        'L_5_1
        '
        Me.L_5_1.Location = New System.Drawing.Point(400, 23)
        Me.L_5_1.Name = "L_5_1"
        Me.L_5_1.Size = New System.Drawing.Size(70, 14)
        Me.L_5_1.TabIndex = 155
        Me.L_5_1.Text = "S5 Z01"
        Me.L_5_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.L_5_1.Visible = False
        '
        'L_AC
        '
        Me.L_AC.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.L_AC.ForeColor = System.Drawing.Color.Red
        Me.L_AC.Location = New System.Drawing.Point(0, 371)
        Me.L_AC.Name = "L_AC"
        Me.L_AC.Size = New System.Drawing.Size(21, 14)
        Me.L_AC.TabIndex = 180
        Me.L_AC.Text = "AC"
        Me.L_AC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Channel
        '
        Me.L_Channel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_Channel.AutoSize = True
        Me.L_Channel.Location = New System.Drawing.Point(318, 365)
        Me.L_Channel.Name = "L_Channel"
        Me.L_Channel.Size = New System.Drawing.Size(56, 14)
        Me.L_Channel.TabIndex = 181
        Me.L_Channel.Text = "Channel"
        '
        'T
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 387)
        Me.Controls.Add(Me.L_Channel)
        Me.Controls.Add(Me.L_AC)
        Me.Controls.Add(Me.L_5_0)
        Me.Controls.Add(Me.L_5_24)
        Me.Controls.Add(Me.L_5_23)
        Me.Controls.Add(Me.L_5_22)
        Me.Controls.Add(Me.L_5_21)
        Me.Controls.Add(Me.L_5_20)
        Me.Controls.Add(Me.L_5_19)
        Me.Controls.Add(Me.L_5_18)
        Me.Controls.Add(Me.L_5_17)
        Me.Controls.Add(Me.L_5_16)
        Me.Controls.Add(Me.L_5_15)
        Me.Controls.Add(Me.L_5_14)
        Me.Controls.Add(Me.L_5_13)
        Me.Controls.Add(Me.L_5_12)
        Me.Controls.Add(Me.L_5_11)
        Me.Controls.Add(Me.L_5_10)
        Me.Controls.Add(Me.L_5_9)
        Me.Controls.Add(Me.L_5_8)
        Me.Controls.Add(Me.L_5_7)
        Me.Controls.Add(Me.L_5_6)
        Me.Controls.Add(Me.L_5_5)
        Me.Controls.Add(Me.L_5_4)
        Me.Controls.Add(Me.L_5_3)
        Me.Controls.Add(Me.L_5_2)
        Me.Controls.Add(Me.L_5_1)
        Me.Controls.Add(Me.L_4_0)
        Me.Controls.Add(Me.L_4_24)
        Me.Controls.Add(Me.L_4_23)
        Me.Controls.Add(Me.L_4_22)
        Me.Controls.Add(Me.L_4_21)
        Me.Controls.Add(Me.L_4_20)
        Me.Controls.Add(Me.L_4_19)
        Me.Controls.Add(Me.L_4_18)
        Me.Controls.Add(Me.L_4_17)
        Me.Controls.Add(Me.L_4_16)
        Me.Controls.Add(Me.L_4_15)
        Me.Controls.Add(Me.L_4_14)
        Me.Controls.Add(Me.L_4_13)
        Me.Controls.Add(Me.L_4_12)
        Me.Controls.Add(Me.L_4_11)
        Me.Controls.Add(Me.L_4_10)
        Me.Controls.Add(Me.L_4_9)
        Me.Controls.Add(Me.L_4_8)
        Me.Controls.Add(Me.L_4_7)
        Me.Controls.Add(Me.L_4_6)
        Me.Controls.Add(Me.L_4_5)
        Me.Controls.Add(Me.L_4_4)
        Me.Controls.Add(Me.L_4_3)
        Me.Controls.Add(Me.L_4_2)
        Me.Controls.Add(Me.L_4_1)
        Me.Controls.Add(Me.L_3_0)
        Me.Controls.Add(Me.L_3_24)
        Me.Controls.Add(Me.L_3_23)
        Me.Controls.Add(Me.L_3_22)
        Me.Controls.Add(Me.L_3_21)
        Me.Controls.Add(Me.L_3_20)
        Me.Controls.Add(Me.L_3_19)
        Me.Controls.Add(Me.L_3_18)
        Me.Controls.Add(Me.L_3_17)
        Me.Controls.Add(Me.L_3_16)
        Me.Controls.Add(Me.L_3_15)
        Me.Controls.Add(Me.L_3_14)
        Me.Controls.Add(Me.L_3_13)
        Me.Controls.Add(Me.L_3_12)
        Me.Controls.Add(Me.L_3_11)
        Me.Controls.Add(Me.L_3_10)
        Me.Controls.Add(Me.L_3_9)
        Me.Controls.Add(Me.L_3_8)
        Me.Controls.Add(Me.L_3_7)
        Me.Controls.Add(Me.L_3_6)
        Me.Controls.Add(Me.L_3_5)
        Me.Controls.Add(Me.L_3_4)
        Me.Controls.Add(Me.L_3_3)
        Me.Controls.Add(Me.L_3_2)
        Me.Controls.Add(Me.L_3_1)
        Me.Controls.Add(Me.L_2_0)
        Me.Controls.Add(Me.L_2_24)
        Me.Controls.Add(Me.L_2_23)
        Me.Controls.Add(Me.L_2_22)
        Me.Controls.Add(Me.L_2_21)
        Me.Controls.Add(Me.L_2_20)
        Me.Controls.Add(Me.L_2_19)
        Me.Controls.Add(Me.L_2_18)
        Me.Controls.Add(Me.L_2_17)
        Me.Controls.Add(Me.L_2_16)
        Me.Controls.Add(Me.L_2_15)
        Me.Controls.Add(Me.L_2_14)
        Me.Controls.Add(Me.L_2_13)
        Me.Controls.Add(Me.L_2_12)
        Me.Controls.Add(Me.L_2_11)
        Me.Controls.Add(Me.L_2_10)
        Me.Controls.Add(Me.L_2_9)
        Me.Controls.Add(Me.L_2_8)
        Me.Controls.Add(Me.L_2_7)
        Me.Controls.Add(Me.L_2_6)
        Me.Controls.Add(Me.L_2_5)
        Me.Controls.Add(Me.L_2_4)
        Me.Controls.Add(Me.L_2_3)
        Me.Controls.Add(Me.L_2_2)
        Me.Controls.Add(Me.L_2_1)
        Me.Controls.Add(Me.L_00)
        Me.Controls.Add(Me.L_24)
        Me.Controls.Add(Me.L_23)
        Me.Controls.Add(Me.L_22)
        Me.Controls.Add(Me.L_21)
        Me.Controls.Add(Me.L_20)
        Me.Controls.Add(Me.L_19)
        Me.Controls.Add(Me.L_18)
        Me.Controls.Add(Me.L_17)
        Me.Controls.Add(Me.L_16)
        Me.Controls.Add(Me.L_15)
        Me.Controls.Add(Me.L_14)
        Me.Controls.Add(Me.L_13)
        Me.Controls.Add(Me.L_12)
        Me.Controls.Add(Me.L_11)
        Me.Controls.Add(Me.L_10)
        Me.Controls.Add(Me.L_09)
        Me.Controls.Add(Me.L_08)
        Me.Controls.Add(Me.L_07)
        Me.Controls.Add(Me.L_06)
        Me.Controls.Add(Me.L_05)
        Me.Controls.Add(Me.L_04)
        Me.Controls.Add(Me.L_03)
        Me.Controls.Add(Me.L_02)
        Me.Controls.Add(Me.L_01)
        Me.Controls.Add(Me.L_Count)
        Me.Controls.Add(Me.L_CountHold)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.L_1_0)
        Me.Controls.Add(Me.L_1_24)
        Me.Controls.Add(Me.L_1_23)
        Me.Controls.Add(Me.L_1_22)
        Me.Controls.Add(Me.L_1_21)
        Me.Controls.Add(Me.L_1_20)
        Me.Controls.Add(Me.L_1_19)
        Me.Controls.Add(Me.L_1_18)
        Me.Controls.Add(Me.L_1_17)
        Me.Controls.Add(Me.L_1_16)
        Me.Controls.Add(Me.L_1_15)
        Me.Controls.Add(Me.L_1_14)
        Me.Controls.Add(Me.L_1_13)
        Me.Controls.Add(Me.L_1_12)
        Me.Controls.Add(Me.L_1_11)
        Me.Controls.Add(Me.L_1_10)
        Me.Controls.Add(Me.L_1_9)
        Me.Controls.Add(Me.L_1_8)
        Me.Controls.Add(Me.L_1_7)
        Me.Controls.Add(Me.L_1_6)
        Me.Controls.Add(Me.L_1_5)
        Me.Controls.Add(Me.L_1_4)
        Me.Controls.Add(Me.L_1_3)
        Me.Controls.Add(Me.L_1_2)
        Me.Controls.Add(Me.L_1_1)
        Me.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "T"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Trace"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents L_1_0 As Label
    Friend WithEvents L_1_24 As Label
    Friend WithEvents L_1_23 As Label
    Friend WithEvents L_1_22 As Label
    Friend WithEvents L_1_21 As Label
    Friend WithEvents L_1_20 As Label
    Friend WithEvents L_1_19 As Label
    Friend WithEvents L_1_18 As Label
    Friend WithEvents L_1_17 As Label
    Friend WithEvents L_1_16 As Label
    Friend WithEvents L_1_15 As Label
    Friend WithEvents L_1_14 As Label
    Friend WithEvents L_1_13 As Label
    Friend WithEvents L_1_12 As Label
    Friend WithEvents L_1_11 As Label
    Friend WithEvents L_1_10 As Label
    Friend WithEvents L_1_9 As Label
    Friend WithEvents L_1_8 As Label
    Friend WithEvents L_1_7 As Label
    Friend WithEvents L_1_6 As Label
    Friend WithEvents L_1_5 As Label
    Friend WithEvents L_1_4 As Label
    Friend WithEvents L_1_3 As Label
    Friend WithEvents L_1_2 As Label
    Friend WithEvents L_1_1 As Label
    Friend WithEvents L_CountHold As Label
    Friend WithEvents L_Count As Label
    Friend WithEvents L_00 As Label
    Friend WithEvents L_24 As Label
    Friend WithEvents L_23 As Label
    Friend WithEvents L_22 As Label
    Friend WithEvents L_21 As Label
    Friend WithEvents L_20 As Label
    Friend WithEvents L_19 As Label
    Friend WithEvents L_18 As Label
    Friend WithEvents L_17 As Label
    Friend WithEvents L_16 As Label
    Friend WithEvents L_15 As Label
    Friend WithEvents L_14 As Label
    Friend WithEvents L_13 As Label
    Friend WithEvents L_12 As Label
    Friend WithEvents L_11 As Label
    Friend WithEvents L_10 As Label
    Friend WithEvents L_09 As Label
    Friend WithEvents L_08 As Label
    Friend WithEvents L_07 As Label
    Friend WithEvents L_06 As Label
    Friend WithEvents L_05 As Label
    Friend WithEvents L_04 As Label
    Friend WithEvents L_03 As Label
    Friend WithEvents L_02 As Label
    Friend WithEvents L_01 As Label
    Friend WithEvents L_2_0 As Label
    Friend WithEvents L_2_24 As Label
    Friend WithEvents L_2_23 As Label
    Friend WithEvents L_2_22 As Label
    Friend WithEvents L_2_21 As Label
    Friend WithEvents L_2_20 As Label
    Friend WithEvents L_2_19 As Label
    Friend WithEvents L_2_18 As Label
    Friend WithEvents L_2_17 As Label
    Friend WithEvents L_2_16 As Label
    Friend WithEvents L_2_15 As Label
    Friend WithEvents L_2_14 As Label
    Friend WithEvents L_2_13 As Label
    Friend WithEvents L_2_12 As Label
    Friend WithEvents L_2_11 As Label
    Friend WithEvents L_2_10 As Label
    Friend WithEvents L_2_9 As Label
    Friend WithEvents L_2_8 As Label
    Friend WithEvents L_2_7 As Label
    Friend WithEvents L_2_6 As Label
    Friend WithEvents L_2_5 As Label
    Friend WithEvents L_2_4 As Label
    Friend WithEvents L_2_3 As Label
    Friend WithEvents L_2_2 As Label
    Friend WithEvents L_2_1 As Label
    Friend WithEvents L_3_0 As Label
    Friend WithEvents L_3_24 As Label
    Friend WithEvents L_3_23 As Label
    Friend WithEvents L_3_22 As Label
    Friend WithEvents L_3_21 As Label
    Friend WithEvents L_3_20 As Label
    Friend WithEvents L_3_19 As Label
    Friend WithEvents L_3_18 As Label
    Friend WithEvents L_3_17 As Label
    Friend WithEvents L_3_16 As Label
    Friend WithEvents L_3_15 As Label
    Friend WithEvents L_3_14 As Label
    Friend WithEvents L_3_13 As Label
    Friend WithEvents L_3_12 As Label
    Friend WithEvents L_3_11 As Label
    Friend WithEvents L_3_10 As Label
    Friend WithEvents L_3_9 As Label
    Friend WithEvents L_3_8 As Label
    Friend WithEvents L_3_7 As Label
    Friend WithEvents L_3_6 As Label
    Friend WithEvents L_3_5 As Label
    Friend WithEvents L_3_4 As Label
    Friend WithEvents L_3_3 As Label
    Friend WithEvents L_3_2 As Label
    Friend WithEvents L_3_1 As Label
    Friend WithEvents L_4_0 As Label
    Friend WithEvents L_4_24 As Label
    Friend WithEvents L_4_23 As Label
    Friend WithEvents L_4_22 As Label
    Friend WithEvents L_4_21 As Label
    Friend WithEvents L_4_20 As Label
    Friend WithEvents L_4_19 As Label
    Friend WithEvents L_4_18 As Label
    Friend WithEvents L_4_17 As Label
    Friend WithEvents L_4_16 As Label
    Friend WithEvents L_4_15 As Label
    Friend WithEvents L_4_14 As Label
    Friend WithEvents L_4_13 As Label
    Friend WithEvents L_4_12 As Label
    Friend WithEvents L_4_11 As Label
    Friend WithEvents L_4_10 As Label
    Friend WithEvents L_4_9 As Label
    Friend WithEvents L_4_8 As Label
    Friend WithEvents L_4_7 As Label
    Friend WithEvents L_4_6 As Label
    Friend WithEvents L_4_5 As Label
    Friend WithEvents L_4_4 As Label
    Friend WithEvents L_4_3 As Label
    Friend WithEvents L_4_2 As Label
    Friend WithEvents L_4_1 As Label
    Friend WithEvents L_5_0 As Label
    Friend WithEvents L_5_24 As Label
    Friend WithEvents L_5_23 As Label
    Friend WithEvents L_5_22 As Label
    Friend WithEvents L_5_21 As Label
    Friend WithEvents L_5_20 As Label
    Friend WithEvents L_5_19 As Label
    Friend WithEvents L_5_18 As Label
    Friend WithEvents L_5_17 As Label
    Friend WithEvents L_5_16 As Label
    Friend WithEvents L_5_15 As Label
    Friend WithEvents L_5_14 As Label
    Friend WithEvents L_5_13 As Label
    Friend WithEvents L_5_12 As Label
    Friend WithEvents L_5_11 As Label
    Friend WithEvents L_5_10 As Label
    Friend WithEvents L_5_9 As Label
    Friend WithEvents L_5_8 As Label
    Friend WithEvents L_5_7 As Label
    Friend WithEvents L_5_6 As Label
    Friend WithEvents L_5_5 As Label
    Friend WithEvents L_5_4 As Label
    Friend WithEvents L_5_3 As Label
    Friend WithEvents L_5_2 As Label
    Friend WithEvents L_5_1 As Label
    Friend WithEvents L_AC As Label
    Friend WithEvents L_Channel As System.Windows.Forms.Label
End Class
