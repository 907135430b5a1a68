<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Partial Class CRCalendar
  Inherits VBLibrary.VB6UserControl

  'UserControl overrides dispose to clean up the component list.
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

  Private components As System.ComponentModel.IContainer

   '  NOTE: The following procedure is required by the Windows Form Designer
   '  It can be modified using the Windows Form Designer.
   '  Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
    Me.txMesAno = New VBLibrary.VB6TextBox
    Me.frCalendario = New VBLibrary.VB6Frame
    Me.Label8_037 = New VBLibrary.VB6Label
    Me.Label8_036 = New VBLibrary.VB6Label
    Me.Label8_035 = New VBLibrary.VB6Label
    Me.Label8_034 = New VBLibrary.VB6Label
    Me.Label8_033 = New VBLibrary.VB6Label
    Me.Label8_032 = New VBLibrary.VB6Label
    Me.Label8_031 = New VBLibrary.VB6Label
    Me.Label8_030 = New VBLibrary.VB6Label
    Me.Label8_029 = New VBLibrary.VB6Label
    Me.Label8_028 = New VBLibrary.VB6Label
    Me.Label8_027 = New VBLibrary.VB6Label
    Me.Label8_026 = New VBLibrary.VB6Label
    Me.Label8_025 = New VBLibrary.VB6Label
    Me.Label8_024 = New VBLibrary.VB6Label
    Me.Label8_023 = New VBLibrary.VB6Label
    Me.Label8_022 = New VBLibrary.VB6Label
    Me.Label8_021 = New VBLibrary.VB6Label
    Me.Label8_020 = New VBLibrary.VB6Label
    Me.Label8_019 = New VBLibrary.VB6Label
    Me.Label8_018 = New VBLibrary.VB6Label
    Me.Label8_017 = New VBLibrary.VB6Label
    Me.Label8_016 = New VBLibrary.VB6Label
    Me.Label8_015 = New VBLibrary.VB6Label
    Me.Label8_014 = New VBLibrary.VB6Label
    Me.Label8_013 = New VBLibrary.VB6Label
    Me.Label8_012 = New VBLibrary.VB6Label
    Me.Label8_011 = New VBLibrary.VB6Label
    Me.Label8_010 = New VBLibrary.VB6Label
    Me.Label8_009 = New VBLibrary.VB6Label
    Me.Label8_008 = New VBLibrary.VB6Label
    Me.Label8_007 = New VBLibrary.VB6Label
    Me.Label8_006 = New VBLibrary.VB6Label
    Me.Label8_005 = New VBLibrary.VB6Label
    Me.Label8_004 = New VBLibrary.VB6Label
    Me.Label8_003 = New VBLibrary.VB6Label
    Me.Label8_002 = New VBLibrary.VB6Label
    Me.Label8_001 = New VBLibrary.VB6Label
    Me.Label8_000 = New VBLibrary.VB6Label
    Me.Label7 = New VBLibrary.VB6Label
    Me.Label6 = New VBLibrary.VB6Label
    Me.Label5 = New VBLibrary.VB6Label
    Me.Label4 = New VBLibrary.VB6Label
    Me.Label3 = New VBLibrary.VB6Label
    Me.Label2 = New VBLibrary.VB6Label
    Me.Label1 = New VBLibrary.VB6Label
    Me.frCalendario.SuspendLayout()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'txMesAno
    '
    Me.txMesAno.BackColor = System.Drawing.SystemColors.Control
    Me.txMesAno.Enabled = False
    Me.txMesAno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txMesAno.Location = New System.Drawing.Point(12, 8)
    Me.txMesAno.Name = "txMesAno"
    Me.txMesAno.Size = New System.Drawing.Size(157, 20)
    Me.txMesAno.TabIndex = 1
    '
    'frCalendario
    '
    Me.frCalendario.BackColor = System.Drawing.SystemColors.Control
    Me.frCalendario.Controls.Add(Me.Label8_037)
    Me.frCalendario.Controls.Add(Me.Label8_036)
    Me.frCalendario.Controls.Add(Me.Label8_035)
    Me.frCalendario.Controls.Add(Me.Label8_034)
    Me.frCalendario.Controls.Add(Me.Label8_033)
    Me.frCalendario.Controls.Add(Me.Label8_032)
    Me.frCalendario.Controls.Add(Me.Label8_031)
    Me.frCalendario.Controls.Add(Me.Label8_030)
    Me.frCalendario.Controls.Add(Me.Label8_029)
    Me.frCalendario.Controls.Add(Me.Label8_028)
    Me.frCalendario.Controls.Add(Me.Label8_027)
    Me.frCalendario.Controls.Add(Me.Label8_026)
    Me.frCalendario.Controls.Add(Me.Label8_025)
    Me.frCalendario.Controls.Add(Me.Label8_024)
    Me.frCalendario.Controls.Add(Me.Label8_023)
    Me.frCalendario.Controls.Add(Me.Label8_022)
    Me.frCalendario.Controls.Add(Me.Label8_021)
    Me.frCalendario.Controls.Add(Me.Label8_020)
    Me.frCalendario.Controls.Add(Me.Label8_019)
    Me.frCalendario.Controls.Add(Me.Label8_018)
    Me.frCalendario.Controls.Add(Me.Label8_017)
    Me.frCalendario.Controls.Add(Me.Label8_016)
    Me.frCalendario.Controls.Add(Me.Label8_015)
    Me.frCalendario.Controls.Add(Me.Label8_014)
    Me.frCalendario.Controls.Add(Me.Label8_013)
    Me.frCalendario.Controls.Add(Me.Label8_012)
    Me.frCalendario.Controls.Add(Me.Label8_011)
    Me.frCalendario.Controls.Add(Me.Label8_010)
    Me.frCalendario.Controls.Add(Me.Label8_009)
    Me.frCalendario.Controls.Add(Me.Label8_008)
    Me.frCalendario.Controls.Add(Me.Label8_007)
    Me.frCalendario.Controls.Add(Me.Label8_006)
    Me.frCalendario.Controls.Add(Me.Label8_005)
    Me.frCalendario.Controls.Add(Me.Label8_004)
    Me.frCalendario.Controls.Add(Me.Label8_003)
    Me.frCalendario.Controls.Add(Me.Label8_002)
    Me.frCalendario.Controls.Add(Me.Label8_001)
    Me.frCalendario.Controls.Add(Me.Label8_000)
    Me.frCalendario.Controls.Add(Me.Label7)
    Me.frCalendario.Controls.Add(Me.Label6)
    Me.frCalendario.Controls.Add(Me.Label5)
    Me.frCalendario.Controls.Add(Me.Label4)
    Me.frCalendario.Controls.Add(Me.Label3)
    Me.frCalendario.Controls.Add(Me.Label2)
    Me.frCalendario.Controls.Add(Me.Label1)
    Me.frCalendario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.frCalendario.ForeColor = System.Drawing.SystemColors.Control
    Me.frCalendario.Location = New System.Drawing.Point(12, 32)
    Me.frCalendario.Name = "frCalendario"
    Me.frCalendario.Size = New System.Drawing.Size(157, 165)
    Me.frCalendario.TabIndex = 0
    Me.frCalendario.TabStop = False
    '
    'Label8_037
    '
    Me.Label8_037.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_037.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_037.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_037.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_037.Location = New System.Drawing.Point(48, 136)
    Me.Label8_037.Name = "Label8_037"
    Me.Label8_037.Size = New System.Drawing.Size(19, 19)
    Me.Label8_037.TabIndex = 46
    Me.Label8_037.Text = "31"
    Me.Label8_037.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_036
    '
    Me.Label8_036.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_036.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_036.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_036.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_036.Location = New System.Drawing.Point(28, 136)
    Me.Label8_036.Name = "Label8_036"
    Me.Label8_036.Size = New System.Drawing.Size(19, 19)
    Me.Label8_036.TabIndex = 45
    Me.Label8_036.Text = "31"
    Me.Label8_036.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_035
    '
    Me.Label8_035.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_035.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_035.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_035.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_035.Location = New System.Drawing.Point(8, 136)
    Me.Label8_035.Name = "Label8_035"
    Me.Label8_035.Size = New System.Drawing.Size(19, 19)
    Me.Label8_035.TabIndex = 44
    Me.Label8_035.Text = "31"
    Me.Label8_035.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_034
    '
    Me.Label8_034.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_034.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_034.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_034.Location = New System.Drawing.Point(128, 116)
    Me.Label8_034.Name = "Label8_034"
    Me.Label8_034.Size = New System.Drawing.Size(19, 19)
    Me.Label8_034.TabIndex = 43
    Me.Label8_034.Text = "31"
    Me.Label8_034.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_033
    '
    Me.Label8_033.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_033.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_033.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_033.Location = New System.Drawing.Point(108, 116)
    Me.Label8_033.Name = "Label8_033"
    Me.Label8_033.Size = New System.Drawing.Size(19, 19)
    Me.Label8_033.TabIndex = 42
    Me.Label8_033.Text = "30"
    Me.Label8_033.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_032
    '
    Me.Label8_032.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_032.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_032.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_032.Location = New System.Drawing.Point(88, 116)
    Me.Label8_032.Name = "Label8_032"
    Me.Label8_032.Size = New System.Drawing.Size(19, 19)
    Me.Label8_032.TabIndex = 41
    Me.Label8_032.Text = "29"
    Me.Label8_032.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_031
    '
    Me.Label8_031.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_031.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_031.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_031.Location = New System.Drawing.Point(68, 116)
    Me.Label8_031.Name = "Label8_031"
    Me.Label8_031.Size = New System.Drawing.Size(19, 19)
    Me.Label8_031.TabIndex = 40
    Me.Label8_031.Text = "1"
    Me.Label8_031.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_030
    '
    Me.Label8_030.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_030.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_030.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_030.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_030.Location = New System.Drawing.Point(48, 116)
    Me.Label8_030.Name = "Label8_030"
    Me.Label8_030.Size = New System.Drawing.Size(19, 19)
    Me.Label8_030.TabIndex = 39
    Me.Label8_030.Text = "1"
    Me.Label8_030.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_029
    '
    Me.Label8_029.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_029.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_029.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_029.Location = New System.Drawing.Point(28, 116)
    Me.Label8_029.Name = "Label8_029"
    Me.Label8_029.Size = New System.Drawing.Size(19, 19)
    Me.Label8_029.TabIndex = 38
    Me.Label8_029.Text = "1"
    Me.Label8_029.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_028
    '
    Me.Label8_028.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_028.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_028.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_028.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_028.Location = New System.Drawing.Point(8, 116)
    Me.Label8_028.Name = "Label8_028"
    Me.Label8_028.Size = New System.Drawing.Size(19, 19)
    Me.Label8_028.TabIndex = 37
    Me.Label8_028.Text = "1"
    Me.Label8_028.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_027
    '
    Me.Label8_027.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_027.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_027.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_027.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_027.Location = New System.Drawing.Point(128, 96)
    Me.Label8_027.Name = "Label8_027"
    Me.Label8_027.Size = New System.Drawing.Size(19, 19)
    Me.Label8_027.TabIndex = 36
    Me.Label8_027.Text = "1"
    Me.Label8_027.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_026
    '
    Me.Label8_026.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_026.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_026.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_026.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_026.Location = New System.Drawing.Point(108, 96)
    Me.Label8_026.Name = "Label8_026"
    Me.Label8_026.Size = New System.Drawing.Size(19, 19)
    Me.Label8_026.TabIndex = 35
    Me.Label8_026.Text = "1"
    Me.Label8_026.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_025
    '
    Me.Label8_025.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_025.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_025.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_025.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_025.Location = New System.Drawing.Point(88, 96)
    Me.Label8_025.Name = "Label8_025"
    Me.Label8_025.Size = New System.Drawing.Size(19, 19)
    Me.Label8_025.TabIndex = 34
    Me.Label8_025.Text = "1"
    Me.Label8_025.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_024
    '
    Me.Label8_024.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_024.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_024.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_024.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_024.Location = New System.Drawing.Point(68, 96)
    Me.Label8_024.Name = "Label8_024"
    Me.Label8_024.Size = New System.Drawing.Size(19, 19)
    Me.Label8_024.TabIndex = 33
    Me.Label8_024.Text = "1"
    Me.Label8_024.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_023
    '
    Me.Label8_023.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_023.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_023.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_023.Location = New System.Drawing.Point(48, 96)
    Me.Label8_023.Name = "Label8_023"
    Me.Label8_023.Size = New System.Drawing.Size(19, 19)
    Me.Label8_023.TabIndex = 32
    Me.Label8_023.Text = "1"
    Me.Label8_023.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_022
    '
    Me.Label8_022.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_022.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_022.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_022.Location = New System.Drawing.Point(28, 96)
    Me.Label8_022.Name = "Label8_022"
    Me.Label8_022.Size = New System.Drawing.Size(19, 19)
    Me.Label8_022.TabIndex = 31
    Me.Label8_022.Text = "1"
    Me.Label8_022.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_021
    '
    Me.Label8_021.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_021.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_021.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_021.Location = New System.Drawing.Point(8, 96)
    Me.Label8_021.Name = "Label8_021"
    Me.Label8_021.Size = New System.Drawing.Size(19, 19)
    Me.Label8_021.TabIndex = 30
    Me.Label8_021.Text = "1"
    Me.Label8_021.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_020
    '
    Me.Label8_020.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_020.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_020.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_020.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_020.Location = New System.Drawing.Point(128, 76)
    Me.Label8_020.Name = "Label8_020"
    Me.Label8_020.Size = New System.Drawing.Size(19, 19)
    Me.Label8_020.TabIndex = 29
    Me.Label8_020.Text = "1"
    Me.Label8_020.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_019
    '
    Me.Label8_019.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_019.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_019.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_019.Location = New System.Drawing.Point(108, 76)
    Me.Label8_019.Name = "Label8_019"
    Me.Label8_019.Size = New System.Drawing.Size(19, 19)
    Me.Label8_019.TabIndex = 28
    Me.Label8_019.Text = "1"
    Me.Label8_019.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_018
    '
    Me.Label8_018.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_018.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_018.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_018.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_018.Location = New System.Drawing.Point(88, 76)
    Me.Label8_018.Name = "Label8_018"
    Me.Label8_018.Size = New System.Drawing.Size(19, 19)
    Me.Label8_018.TabIndex = 27
    Me.Label8_018.Text = "1"
    Me.Label8_018.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_017
    '
    Me.Label8_017.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_017.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_017.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_017.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_017.Location = New System.Drawing.Point(68, 76)
    Me.Label8_017.Name = "Label8_017"
    Me.Label8_017.Size = New System.Drawing.Size(19, 19)
    Me.Label8_017.TabIndex = 26
    Me.Label8_017.Text = "1"
    Me.Label8_017.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_016
    '
    Me.Label8_016.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_016.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_016.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_016.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_016.Location = New System.Drawing.Point(48, 76)
    Me.Label8_016.Name = "Label8_016"
    Me.Label8_016.Size = New System.Drawing.Size(19, 19)
    Me.Label8_016.TabIndex = 25
    Me.Label8_016.Text = "1"
    Me.Label8_016.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_015
    '
    Me.Label8_015.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_015.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_015.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_015.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_015.Location = New System.Drawing.Point(28, 76)
    Me.Label8_015.Name = "Label8_015"
    Me.Label8_015.Size = New System.Drawing.Size(19, 19)
    Me.Label8_015.TabIndex = 24
    Me.Label8_015.Text = "1"
    Me.Label8_015.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_014
    '
    Me.Label8_014.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_014.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_014.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_014.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_014.Location = New System.Drawing.Point(8, 76)
    Me.Label8_014.Name = "Label8_014"
    Me.Label8_014.Size = New System.Drawing.Size(19, 19)
    Me.Label8_014.TabIndex = 23
    Me.Label8_014.Text = "1"
    Me.Label8_014.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_013
    '
    Me.Label8_013.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_013.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_013.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_013.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_013.Location = New System.Drawing.Point(128, 56)
    Me.Label8_013.Name = "Label8_013"
    Me.Label8_013.Size = New System.Drawing.Size(19, 19)
    Me.Label8_013.TabIndex = 22
    Me.Label8_013.Text = "1"
    Me.Label8_013.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_012
    '
    Me.Label8_012.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_012.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_012.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_012.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_012.Location = New System.Drawing.Point(108, 56)
    Me.Label8_012.Name = "Label8_012"
    Me.Label8_012.Size = New System.Drawing.Size(19, 19)
    Me.Label8_012.TabIndex = 21
    Me.Label8_012.Text = "1"
    Me.Label8_012.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_011
    '
    Me.Label8_011.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_011.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_011.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_011.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_011.Location = New System.Drawing.Point(88, 56)
    Me.Label8_011.Name = "Label8_011"
    Me.Label8_011.Size = New System.Drawing.Size(19, 19)
    Me.Label8_011.TabIndex = 20
    Me.Label8_011.Text = "1"
    Me.Label8_011.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_010
    '
    Me.Label8_010.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_010.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_010.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_010.Location = New System.Drawing.Point(68, 56)
    Me.Label8_010.Name = "Label8_010"
    Me.Label8_010.Size = New System.Drawing.Size(19, 19)
    Me.Label8_010.TabIndex = 19
    Me.Label8_010.Text = "1"
    Me.Label8_010.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_009
    '
    Me.Label8_009.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_009.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_009.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_009.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_009.Location = New System.Drawing.Point(48, 56)
    Me.Label8_009.Name = "Label8_009"
    Me.Label8_009.Size = New System.Drawing.Size(19, 19)
    Me.Label8_009.TabIndex = 18
    Me.Label8_009.Text = "1"
    Me.Label8_009.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_008
    '
    Me.Label8_008.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_008.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_008.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_008.Location = New System.Drawing.Point(28, 56)
    Me.Label8_008.Name = "Label8_008"
    Me.Label8_008.Size = New System.Drawing.Size(19, 19)
    Me.Label8_008.TabIndex = 17
    Me.Label8_008.Text = "1"
    Me.Label8_008.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_007
    '
    Me.Label8_007.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_007.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_007.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_007.Location = New System.Drawing.Point(8, 56)
    Me.Label8_007.Name = "Label8_007"
    Me.Label8_007.Size = New System.Drawing.Size(19, 19)
    Me.Label8_007.TabIndex = 16
    Me.Label8_007.Text = "1"
    Me.Label8_007.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_006
    '
    Me.Label8_006.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_006.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_006.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_006.Location = New System.Drawing.Point(128, 36)
    Me.Label8_006.Name = "Label8_006"
    Me.Label8_006.Size = New System.Drawing.Size(19, 19)
    Me.Label8_006.TabIndex = 15
    Me.Label8_006.Text = "1"
    Me.Label8_006.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_005
    '
    Me.Label8_005.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_005.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_005.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_005.Location = New System.Drawing.Point(108, 36)
    Me.Label8_005.Name = "Label8_005"
    Me.Label8_005.Size = New System.Drawing.Size(19, 19)
    Me.Label8_005.TabIndex = 14
    Me.Label8_005.Text = "1"
    Me.Label8_005.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_004
    '
    Me.Label8_004.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_004.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_004.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_004.Location = New System.Drawing.Point(88, 36)
    Me.Label8_004.Name = "Label8_004"
    Me.Label8_004.Size = New System.Drawing.Size(19, 19)
    Me.Label8_004.TabIndex = 13
    Me.Label8_004.Text = "1"
    Me.Label8_004.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_003
    '
    Me.Label8_003.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_003.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_003.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_003.Location = New System.Drawing.Point(68, 36)
    Me.Label8_003.Name = "Label8_003"
    Me.Label8_003.Size = New System.Drawing.Size(19, 19)
    Me.Label8_003.TabIndex = 12
    Me.Label8_003.Text = "1"
    Me.Label8_003.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_002
    '
    Me.Label8_002.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_002.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_002.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_002.Location = New System.Drawing.Point(48, 36)
    Me.Label8_002.Name = "Label8_002"
    Me.Label8_002.Size = New System.Drawing.Size(19, 19)
    Me.Label8_002.TabIndex = 11
    Me.Label8_002.Text = "1"
    Me.Label8_002.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_001
    '
    Me.Label8_001.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_001.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_001.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_001.Location = New System.Drawing.Point(28, 36)
    Me.Label8_001.Name = "Label8_001"
    Me.Label8_001.Size = New System.Drawing.Size(19, 19)
    Me.Label8_001.TabIndex = 10
    Me.Label8_001.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8_000
    '
    Me.Label8_000.BackColor = System.Drawing.SystemColors.Control
    Me.Label8_000.BorderStyle = VBLibrary.VB6BorderStyleConstants.FixedSingle
    Me.Label8_000.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8_000.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8_000.Location = New System.Drawing.Point(8, 36)
    Me.Label8_000.Name = "Label8_000"
    Me.Label8_000.Size = New System.Drawing.Size(19, 19)
    Me.Label8_000.TabIndex = 9
    Me.Label8_000.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.BackColor = System.Drawing.SystemColors.Control
    Me.Label7.BackStyle = VBLibrary.VB6BackStyleConstants.Transparent
    Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label7.Location = New System.Drawing.Point(132, 16)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(15, 13)
    Me.Label7.TabIndex = 8
    Me.Label7.Text = "D"
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.BackColor = System.Drawing.SystemColors.Control
    Me.Label6.BackStyle = VBLibrary.VB6BackStyleConstants.Transparent
    Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.Location = New System.Drawing.Point(112, 16)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(14, 13)
    Me.Label6.TabIndex = 7
    Me.Label6.Text = "S"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.BackColor = System.Drawing.SystemColors.Control
    Me.Label5.BackStyle = VBLibrary.VB6BackStyleConstants.Transparent
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label5.Location = New System.Drawing.Point(92, 16)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(14, 13)
    Me.Label5.TabIndex = 6
    Me.Label5.Text = "S"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.BackColor = System.Drawing.SystemColors.Control
    Me.Label4.BackStyle = VBLibrary.VB6BackStyleConstants.Transparent
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(72, 16)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(15, 13)
    Me.Label4.TabIndex = 5
    Me.Label4.Text = "Q"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.BackColor = System.Drawing.SystemColors.Control
    Me.Label3.BackStyle = VBLibrary.VB6BackStyleConstants.Transparent
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(52, 16)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(15, 13)
    Me.Label3.TabIndex = 4
    Me.Label3.Text = "Q"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.SystemColors.Control
    Me.Label2.BackStyle = VBLibrary.VB6BackStyleConstants.Transparent
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(32, 16)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(14, 13)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "T"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1.BackStyle = VBLibrary.VB6BackStyleConstants.Transparent
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(12, 16)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(14, 13)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "S"
    '
    'CRCalendar
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
    Me.Controls.Add(Me.txMesAno)
    Me.Controls.Add(Me.frCalendario)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Name = "CRCalendar"
    Me.Size = New System.Drawing.Size(182, 206)
    Me.frCalendario.ResumeLayout(False)
    Me.frCalendario.PerformLayout()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Private WithEvents txMesAno As VBLibrary.VB6TextBox
  Private WithEvents frCalendario As VBLibrary.VB6Frame
  Public Label8 As VBLibrary.VB6ControlArray(Of VBLibrary.VB6Label)
  Private WithEvents Label8_037 As VBLibrary.VB6Label
  Private WithEvents Label8_036 As VBLibrary.VB6Label
  Private WithEvents Label8_035 As VBLibrary.VB6Label
  Private WithEvents Label8_034 As VBLibrary.VB6Label
  Private WithEvents Label8_033 As VBLibrary.VB6Label
  Private WithEvents Label8_032 As VBLibrary.VB6Label
  Private WithEvents Label8_031 As VBLibrary.VB6Label
  Private WithEvents Label8_030 As VBLibrary.VB6Label
  Private WithEvents Label8_029 As VBLibrary.VB6Label
  Private WithEvents Label8_028 As VBLibrary.VB6Label
  Private WithEvents Label8_027 As VBLibrary.VB6Label
  Private WithEvents Label8_026 As VBLibrary.VB6Label
  Private WithEvents Label8_025 As VBLibrary.VB6Label
  Private WithEvents Label8_024 As VBLibrary.VB6Label
  Private WithEvents Label8_023 As VBLibrary.VB6Label
  Private WithEvents Label8_022 As VBLibrary.VB6Label
  Private WithEvents Label8_021 As VBLibrary.VB6Label
  Private WithEvents Label8_020 As VBLibrary.VB6Label
  Private WithEvents Label8_019 As VBLibrary.VB6Label
  Private WithEvents Label8_018 As VBLibrary.VB6Label
  Private WithEvents Label8_017 As VBLibrary.VB6Label
  Private WithEvents Label8_016 As VBLibrary.VB6Label
  Private WithEvents Label8_015 As VBLibrary.VB6Label
  Private WithEvents Label8_014 As VBLibrary.VB6Label
  Private WithEvents Label8_013 As VBLibrary.VB6Label
  Private WithEvents Label8_012 As VBLibrary.VB6Label
  Private WithEvents Label8_011 As VBLibrary.VB6Label
  Private WithEvents Label8_010 As VBLibrary.VB6Label
  Private WithEvents Label8_009 As VBLibrary.VB6Label
  Private WithEvents Label8_008 As VBLibrary.VB6Label
  Private WithEvents Label8_007 As VBLibrary.VB6Label
  Private WithEvents Label8_006 As VBLibrary.VB6Label
  Private WithEvents Label8_005 As VBLibrary.VB6Label
  Private WithEvents Label8_004 As VBLibrary.VB6Label
  Private WithEvents Label8_003 As VBLibrary.VB6Label
  Private WithEvents Label8_002 As VBLibrary.VB6Label
  Private WithEvents Label8_001 As VBLibrary.VB6Label
  Private WithEvents Label8_000 As VBLibrary.VB6Label
  Private WithEvents Label7 As VBLibrary.VB6Label
  Private WithEvents Label6 As VBLibrary.VB6Label
  Private WithEvents Label5 As VBLibrary.VB6Label
  Private WithEvents Label4 As VBLibrary.VB6Label
  Private WithEvents Label3 As VBLibrary.VB6Label
  Private WithEvents Label2 As VBLibrary.VB6Label
  Private WithEvents Label1 As VBLibrary.VB6Label


End Class
