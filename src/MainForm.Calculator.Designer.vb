Imports WMPLib
Imports System.Data.Common
Imports System.Data.SqlClient
Imports Microsoft.office.interop
Imports Microsoft.VisualBasic
Imports System.windows.forms.datavisualization.charting
Imports System.IO
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Security.AccessControl
Imports System.Net.Sockets
Imports System.Management
Partial Public Class MainForm

    Private Sub InitializeComponentPart3()
        '
        'NuclearMagnetonToolStripMenuItem
        '
        Me.NuclearMagnetonToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.NuclearMagnetonToolStripMenuItem.Text = "&Nuclear magneton"
        '
        'NeutronMassToolStripMenuItem
        '
        Me.NeutronMassToolStripMenuItem.Name = "NeutronMassToolStripMenuItem"
        Me.NeutronMassToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.NeutronMassToolStripMenuItem.Text = "&Neutron mass"
        '
        'ProtonMassToolStripMenuItem
        '
        Me.ProtonMassToolStripMenuItem.Name = "ProtonMassToolStripMenuItem"
        Me.ProtonMassToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.ProtonMassToolStripMenuItem.Text = "&Proton mass"
        '
        'PeRmeabilityConstantToolStripMenuItem
        '
        Me.PeRmeabilityConstantToolStripMenuItem.Name = "PeRmeabilityConstantToolStripMenuItem"
        Me.PeRmeabilityConstantToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.PeRmeabilityConstantToolStripMenuItem.Text = "pe&Rmeability constant"
        '
        'RydbergConstantToolStripMenuItem
        '
        Me.RydbergConstantToolStripMenuItem.Name = "RydbergConstantToolStripMenuItem"
        Me.RydbergConstantToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.RydbergConstantToolStripMenuItem.Text = "&Rydberg constant"
        '
        'SpeedOfLightToolStripMenuItem
        '
        Me.SpeedOfLightToolStripMenuItem.Name = "SpeedOfLightToolStripMenuItem"
        Me.SpeedOfLightToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.SpeedOfLightToolStripMenuItem.Text = "&Speed of light"
        '
        'PermIttivityConstantToolStripMenuItem
        '
        Me.PermIttivityConstantToolStripMenuItem.Name = "PermIttivityConstantToolStripMenuItem"
        Me.PermIttivityConstantToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.PermIttivityConstantToolStripMenuItem.Text = "perm&Ittivity constant"
        '
        'UNiversalGasConstantToolStripMenuItem
        '
        Me.UNiversalGasConstantToolStripMenuItem.Name = "UNiversalGasConstantToolStripMenuItem"
        Me.UNiversalGasConstantToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.UNiversalGasConstantToolStripMenuItem.Text = "u&Niversal gas constant"
        '
        'StefanbotlzmanConstantToolStripMenuItem
        '
        Me.StefanbotlzmanConstantToolStripMenuItem.Name = "StefanbotlzmanConstantToolStripMenuItem"
        Me.StefanbotlzmanConstantToolStripMenuItem.Size = New System.Drawing.Size(300, 30)
        Me.StefanbotlzmanConstantToolStripMenuItem.Text = "&Stefan-botlzman constant"
        '
        'More1ToolStripMenuItem
        '
        Me.More1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProtonMagneticMomentToolStripMenuItem, Me.RatiOProtonToElectronMassToolStripMenuItem, Me.PlancKConstantToolStripMenuItem})
        Me.More1ToolStripMenuItem.Name = "More1ToolStripMenuItem"
        Me.More1ToolStripMenuItem.Size = New System.Drawing.Size(332, 30)
        Me.More1ToolStripMenuItem.Text = "more1"
        '
        'ProtonMagneticMomentToolStripMenuItem
        '
        Me.ProtonMagneticMomentToolStripMenuItem.Name = "ProtonMagneticMomentToolStripMenuItem"
        Me.ProtonMagneticMomentToolStripMenuItem.Size = New System.Drawing.Size(331, 30)
        Me.ProtonMagneticMomentToolStripMenuItem.Text = "&Proton magnetic moment"
        '
        'RatiOProtonToElectronMassToolStripMenuItem
        '
        Me.RatiOProtonToElectronMassToolStripMenuItem.Name = "RatiOProtonToElectronMassToolStripMenuItem"
        Me.RatiOProtonToElectronMassToolStripMenuItem.Size = New System.Drawing.Size(331, 30)
        Me.RatiOProtonToElectronMassToolStripMenuItem.Text = "rati&O proton to electron mass"
        '
        'PlancKConstantToolStripMenuItem
        '
        Me.PlancKConstantToolStripMenuItem.Name = "PlancKConstantToolStripMenuItem"
        Me.PlancKConstantToolStripMenuItem.Size = New System.Drawing.Size(331, 30)
        Me.PlancKConstantToolStripMenuItem.Text = "planc&K constant"
        '
        '_Number_7
        '
        Me._Number_7.BackColor = System.Drawing.SystemColors.Control
        Me._Number_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_7.Location = New System.Drawing.Point(638, 400)
        Me._Number_7.Name = "_Number_7"
        Me._Number_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_7.Size = New System.Drawing.Size(71, 53)
        Me._Number_7.TabIndex = 230
        Me._Number_7.Text = "7"
        Me._Number_7.UseVisualStyleBackColor = False
        '
        '_Number_8
        '
        Me._Number_8.BackColor = System.Drawing.SystemColors.Control
        Me._Number_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_8.Location = New System.Drawing.Point(712, 400)
        Me._Number_8.Name = "_Number_8"
        Me._Number_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_8.Size = New System.Drawing.Size(70, 53)
        Me._Number_8.TabIndex = 231
        Me._Number_8.Text = "8"
        Me._Number_8.UseVisualStyleBackColor = False
        '
        '_Number_9
        '
        Me._Number_9.BackColor = System.Drawing.SystemColors.Control
        Me._Number_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_9.Location = New System.Drawing.Point(789, 400)
        Me._Number_9.Name = "_Number_9"
        Me._Number_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_9.Size = New System.Drawing.Size(70, 53)
        Me._Number_9.TabIndex = 232
        Me._Number_9.Text = "9"
        Me._Number_9.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button26.Location = New System.Drawing.Point(1133, 409)
        Me.Button26.Name = "Button26"
        Me.Button26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button26.Size = New System.Drawing.Size(83, 48)
        Me.Button26.TabIndex = 233
        Me.Button26.Text = "C"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'CancelEntry
        '
        Me.CancelEntry.BackColor = System.Drawing.SystemColors.Control
        Me.CancelEntry.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelEntry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelEntry.Location = New System.Drawing.Point(1133, 474)
        Me.CancelEntry.Name = "CancelEntry"
        Me.CancelEntry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelEntry.Size = New System.Drawing.Size(83, 48)
        Me.CancelEntry.TabIndex = 234
        Me.CancelEntry.Text = "CE"
        Me.CancelEntry.UseVisualStyleBackColor = False
        '
        '_Number_4
        '
        Me._Number_4.BackColor = System.Drawing.SystemColors.Control
        Me._Number_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_4.Location = New System.Drawing.Point(638, 460)
        Me._Number_4.Name = "_Number_4"
        Me._Number_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_4.Size = New System.Drawing.Size(71, 53)
        Me._Number_4.TabIndex = 227
        Me._Number_4.Text = "4"
        Me._Number_4.UseVisualStyleBackColor = False
        '
        '_Number_5
        '
        Me._Number_5.BackColor = System.Drawing.SystemColors.Control
        Me._Number_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_5.Location = New System.Drawing.Point(712, 462)
        Me._Number_5.Name = "_Number_5"
        Me._Number_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_5.Size = New System.Drawing.Size(70, 51)
        Me._Number_5.TabIndex = 228
        Me._Number_5.Text = "5"
        Me._Number_5.UseVisualStyleBackColor = False
        '
        '_Number_6
        '
        Me._Number_6.BackColor = System.Drawing.SystemColors.Control
        Me._Number_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_6.Location = New System.Drawing.Point(789, 462)
        Me._Number_6.Name = "_Number_6"
        Me._Number_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_6.Size = New System.Drawing.Size(70, 51)
        Me._Number_6.TabIndex = 229
        Me._Number_6.Text = "6"
        Me._Number_6.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button27.Location = New System.Drawing.Point(915, 405)
        Me.Button27.Name = "Button27"
        Me.Button27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button27.Size = New System.Drawing.Size(91, 67)
        Me.Button27.TabIndex = 235
        Me.Button27.Text = "+"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.SystemColors.Control
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button28.Location = New System.Drawing.Point(1019, 405)
        Me.Button28.Name = "Button28"
        Me.Button28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button28.Size = New System.Drawing.Size(91, 67)
        Me.Button28.TabIndex = 236
        Me.Button28.Text = "-"
        Me.Button28.UseVisualStyleBackColor = False
        '
        '_Number_1
        '
        Me._Number_1.BackColor = System.Drawing.SystemColors.Control
        Me._Number_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_1.Location = New System.Drawing.Point(638, 514)
        Me._Number_1.Name = "_Number_1"
        Me._Number_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_1.Size = New System.Drawing.Size(71, 53)
        Me._Number_1.TabIndex = 224
        Me._Number_1.Text = "1"
        Me._Number_1.UseVisualStyleBackColor = False
        '
        '_Number_2
        '
        Me._Number_2.BackColor = System.Drawing.SystemColors.Control
        Me._Number_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_2.Location = New System.Drawing.Point(712, 514)
        Me._Number_2.Name = "_Number_2"
        Me._Number_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_2.Size = New System.Drawing.Size(70, 53)
        Me._Number_2.TabIndex = 225
        Me._Number_2.Text = "2"
        Me._Number_2.UseVisualStyleBackColor = False
        '
        '_Number_3
        '
        Me._Number_3.BackColor = System.Drawing.SystemColors.Control
        Me._Number_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_3.Location = New System.Drawing.Point(789, 516)
        Me._Number_3.Name = "_Number_3"
        Me._Number_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_3.Size = New System.Drawing.Size(70, 51)
        Me._Number_3.TabIndex = 226
        Me._Number_3.Text = "3"
        Me._Number_3.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button29.Location = New System.Drawing.Point(915, 481)
        Me.Button29.Name = "Button29"
        Me.Button29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button29.Size = New System.Drawing.Size(91, 67)
        Me.Button29.TabIndex = 237
        Me.Button29.Text = "X"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button30.Location = New System.Drawing.Point(1019, 481)
        Me.Button30.Name = "Button30"
        Me.Button30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button30.Size = New System.Drawing.Size(91, 67)
        Me.Button30.TabIndex = 238
        Me.Button30.Text = "/"
        Me.Button30.UseVisualStyleBackColor = False
        '
        '_Number_0
        '
        Me._Number_0.BackColor = System.Drawing.SystemColors.Control
        Me._Number_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Number_0.Location = New System.Drawing.Point(712, 574)
        Me._Number_0.Name = "_Number_0"
        Me._Number_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_0.Size = New System.Drawing.Size(150, 41)
        Me._Number_0.TabIndex = 223
        Me._Number_0.Text = "0"
        Me._Number_0.UseVisualStyleBackColor = False
        '
        'Decimal_Renamed
        '
        Me.Decimal_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.Decimal_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Decimal_Renamed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Decimal_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Decimal_Renamed.Location = New System.Drawing.Point(638, 574)
        Me.Decimal_Renamed.Name = "Decimal_Renamed"
        Me.Decimal_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Decimal_Renamed.Size = New System.Drawing.Size(71, 41)
        Me.Decimal_Renamed.TabIndex = 240
        Me.Decimal_Renamed.Text = "."
        Me.Decimal_Renamed.UseVisualStyleBackColor = False
        '
        'calc_Operator_4
        '
        Me.calc_Operator_4.BackColor = System.Drawing.SystemColors.Control
        Me.calc_Operator_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.calc_Operator_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calc_Operator_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.calc_Operator_4.Location = New System.Drawing.Point(915, 555)
        Me.calc_Operator_4.Name = "calc_Operator_4"
        Me.calc_Operator_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.calc_Operator_4.Size = New System.Drawing.Size(191, 54)
        Me.calc_Operator_4.TabIndex = 239
        Me.calc_Operator_4.Text = "="
        Me.calc_Operator_4.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button13.Location = New System.Drawing.Point(861, 348)
        Me.Button13.Name = "Button13"
        Me.Button13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button13.Size = New System.Drawing.Size(73, 45)
        Me.Button13.TabIndex = 222
        Me.Button13.Text = "10^x"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'ccpi
        '
        Me.ccpi.BackColor = System.Drawing.SystemColors.Control
        Me.ccpi.Cursor = System.Windows.Forms.Cursors.Default
        Me.ccpi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccpi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ccpi.Location = New System.Drawing.Point(1080, 243)
        Me.ccpi.Name = "ccpi"
        Me.ccpi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccpi.Size = New System.Drawing.Size(51, 46)
        Me.ccpi.TabIndex = 218
        Me.ccpi.Text = "Pi"
        Me.ccpi.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button14.Location = New System.Drawing.Point(638, 348)
        Me.Button14.Name = "Button14"
        Me.Button14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button14.Size = New System.Drawing.Size(71, 45)
        Me.Button14.TabIndex = 217
        Me.Button14.Text = "&Sqrt"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button15.Location = New System.Drawing.Point(709, 348)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(73, 45)
        Me.Button15.TabIndex = 216
        Me.Button15.Text = "S&qr"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button16.Location = New System.Drawing.Point(782, 348)
        Me.Button16.Name = "Button16"
        Me.Button16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button16.Size = New System.Drawing.Size(74, 45)
        Me.Button16.TabIndex = 215
        Me.Button16.Text = "&y^x"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'btninv
        '
        Me.btninv.BackColor = System.Drawing.SystemColors.Control
        Me.btninv.Cursor = System.Windows.Forms.Cursors.Default
        Me.btninv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btninv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btninv.Location = New System.Drawing.Point(1043, 294)
        Me.btninv.Name = "btninv"
        Me.btninv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btninv.Size = New System.Drawing.Size(88, 44)
        Me.btninv.TabIndex = 214
        Me.btninv.Text = "Inv"
        Me.btninv.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button18.Location = New System.Drawing.Point(934, 294)
        Me.Button18.Name = "Button18"
        Me.Button18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button18.Size = New System.Drawing.Size(101, 45)
        Me.Button18.TabIndex = 213
        Me.Button18.Text = ")"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button19.Location = New System.Drawing.Point(835, 294)
        Me.Button19.Name = "Button19"
        Me.Button19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button19.Size = New System.Drawing.Size(98, 45)
        Me.Button19.TabIndex = 212
        Me.Button19.Text = "("
        Me.Button19.UseVisualStyleBackColor = False
        '
        'btntanx
        '
        Me.btntanx.BackColor = System.Drawing.SystemColors.Control
        Me.btntanx.Cursor = System.Windows.Forms.Cursors.Default
        Me.btntanx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntanx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btntanx.Location = New System.Drawing.Point(1133, 349)
        Me.btntanx.Name = "btntanx"
        Me.btntanx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btntanx.Size = New System.Drawing.Size(88, 49)
        Me.btntanx.TabIndex = 211
        Me.btntanx.Text = "Tanx"
        Me.btntanx.UseVisualStyleBackColor = False
        '
        'dalton
        '
        Me.dalton.BackColor = System.Drawing.SystemColors.Control
        Me.dalton.Cursor = System.Windows.Forms.Cursors.Default
        Me.dalton.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dalton.Location = New System.Drawing.Point(1136, 149)
        Me.dalton.Name = "dalton"
        Me.dalton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dalton.Size = New System.Drawing.Size(72, 47)
        Me.dalton.TabIndex = 210
        Me.dalton.Text = "amu"
        Me.dalton.UseVisualStyleBackColor = False
        '
        'curie_const
        '
        Me.curie_const.BackColor = System.Drawing.SystemColors.Control
        Me.curie_const.Cursor = System.Windows.Forms.Cursors.Default
        Me.curie_const.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curie_const.ForeColor = System.Drawing.SystemColors.ControlText
        Me.curie_const.Location = New System.Drawing.Point(1136, 197)
        Me.curie_const.Name = "curie_const"
        Me.curie_const.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.curie_const.Size = New System.Drawing.Size(72, 47)
        Me.curie_const.TabIndex = 209
        Me.curie_const.Text = "Curie"
        Me.curie_const.UseVisualStyleBackColor = False
        '
        'btnratio
        '
        Me.btnratio.BackColor = System.Drawing.SystemColors.Control
        Me.btnratio.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnratio.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnratio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnratio.Location = New System.Drawing.Point(781, 244)
        Me.btnratio.Name = "btnratio"
        Me.btnratio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnratio.Size = New System.Drawing.Size(72, 47)
        Me.btnratio.TabIndex = 208
        Me.btnratio.Text = "Mp/Me"
        Me.btnratio.UseVisualStyleBackColor = False
        '
        'bohrcon
        '
        Me.bohrcon.BackColor = System.Drawing.SystemColors.Control
        Me.bohrcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.bohrcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bohrcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bohrcon.Location = New System.Drawing.Point(856, 244)
        Me.bohrcon.Name = "bohrcon"
        Me.bohrcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bohrcon.Size = New System.Drawing.Size(72, 47)
        Me.bohrcon.TabIndex = 207
        Me.bohrcon.Text = "Bohr"
        Me.bohrcon.UseVisualStyleBackColor = False
        '
        'rybergcon
        '
        Me.rybergcon.BackColor = System.Drawing.SystemColors.Control
        Me.rybergcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.rybergcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rybergcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rybergcon.Location = New System.Drawing.Point(1080, 149)
        Me.rybergcon.Name = "rybergcon"
        Me.rybergcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rybergcon.Size = New System.Drawing.Size(51, 47)
        Me.rybergcon.TabIndex = 206
        Me.rybergcon.Text = "Ry"
        Me.rybergcon.UseVisualStyleBackColor = False
        '
        'volmcon
        '
        Me.volmcon.BackColor = System.Drawing.SystemColors.Control
        Me.volmcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.volmcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.volmcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.volmcon.Location = New System.Drawing.Point(1006, 149)
        Me.volmcon.Name = "volmcon"
        Me.volmcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.volmcon.Size = New System.Drawing.Size(72, 47)
        Me.volmcon.TabIndex = 205
        Me.volmcon.Text = "Vm"
        Me.volmcon.UseVisualStyleBackColor = False
        '
        'boltcon
        '
        Me.boltcon.BackColor = System.Drawing.SystemColors.Control
        Me.boltcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.boltcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boltcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.boltcon.Location = New System.Drawing.Point(930, 149)
        Me.boltcon.Name = "boltcon"
        Me.boltcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.boltcon.Size = New System.Drawing.Size(72, 47)
        Me.boltcon.TabIndex = 204
        Me.boltcon.Text = "K"
        Me.boltcon.UseVisualStyleBackColor = False
        '
        'pmeacon
        '
        Me.pmeacon.BackColor = System.Drawing.SystemColors.Control
        Me.pmeacon.Cursor = System.Windows.Forms.Cursors.Default
        Me.pmeacon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pmeacon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pmeacon.Location = New System.Drawing.Point(856, 149)
        Me.pmeacon.Name = "pmeacon"
        Me.pmeacon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pmeacon.Size = New System.Drawing.Size(72, 47)
        Me.pmeacon.TabIndex = 203
        Me.pmeacon.Text = "Uo"
        Me.pmeacon.UseVisualStyleBackColor = False
        '
        'mprocon
        '
        Me.mprocon.BackColor = System.Drawing.SystemColors.Control
        Me.mprocon.Cursor = System.Windows.Forms.Cursors.Default
        Me.mprocon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mprocon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mprocon.Location = New System.Drawing.Point(782, 149)
        Me.mprocon.Name = "mprocon"
        Me.mprocon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mprocon.Size = New System.Drawing.Size(72, 47)
        Me.mprocon.TabIndex = 202
        Me.mprocon.Text = "Mp"
        Me.mprocon.UseVisualStyleBackColor = False
        '
        'remecon
        '
        Me.remecon.BackColor = System.Drawing.SystemColors.Control
        Me.remecon.Cursor = System.Windows.Forms.Cursors.Default
        Me.remecon.Font = New System.Drawing.Font("Arial", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.remecon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.remecon.Location = New System.Drawing.Point(1006, 243)
        Me.remecon.Name = "remecon"
        Me.remecon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.remecon.Size = New System.Drawing.Size(72, 46)
        Me.remecon.TabIndex = 201
        Me.remecon.Text = "e/Me"
        Me.remecon.UseVisualStyleBackColor = False
        '
        'facon
        '
        Me.facon.BackColor = System.Drawing.SystemColors.Control
        Me.facon.Cursor = System.Windows.Forms.Cursors.Default
        Me.facon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.facon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.facon.Location = New System.Drawing.Point(635, 149)
        Me.facon.Name = "facon"
        Me.facon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.facon.Size = New System.Drawing.Size(72, 47)
        Me.facon.TabIndex = 200
        Me.facon.Text = "F"
        Me.facon.UseVisualStyleBackColor = False
        '
        'mve
        '
        Me.mve.BackColor = System.Drawing.SystemColors.Control
        Me.mve.Cursor = System.Windows.Forms.Cursors.Default
        Me.mve.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mve.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mve.Location = New System.Drawing.Point(635, 244)
        Me.mve.Name = "mve"
        Me.mve.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mve.Size = New System.Drawing.Size(72, 47)
        Me.mve.TabIndex = 199
        Me.mve.Text = "Mv"
        Me.mve.UseVisualStyleBackColor = False
        '
        'gav
        '
        Me.gav.BackColor = System.Drawing.SystemColors.Control
        Me.gav.Cursor = System.Windows.Forms.Cursors.Default
        Me.gav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gav.Location = New System.Drawing.Point(930, 197)
        Me.gav.Name = "gav"
        Me.gav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gav.Size = New System.Drawing.Size(72, 47)
        Me.gav.TabIndex = 198
        Me.gav.Text = "G"
        Me.gav.UseVisualStyleBackColor = False
        '
        'kn
        '
        Me.kn.BackColor = System.Drawing.SystemColors.Control
        Me.kn.Cursor = System.Windows.Forms.Cursors.Default
        Me.kn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.kn.Location = New System.Drawing.Point(1080, 197)
        Me.kn.Name = "kn"
        Me.kn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.kn.Size = New System.Drawing.Size(51, 47)
        Me.kn.TabIndex = 197
        Me.kn.Text = "kn"
        Me.kn.UseVisualStyleBackColor = False
        '
        'rgas
        '
        Me.rgas.BackColor = System.Drawing.SystemColors.Control
        Me.rgas.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgas.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgas.Location = New System.Drawing.Point(1006, 197)
        Me.rgas.Name = "rgas"
        Me.rgas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgas.Size = New System.Drawing.Size(72, 47)
        Me.rgas.TabIndex = 196
        Me.rgas.Text = "R"
        Me.rgas.UseVisualStyleBackColor = False
        '
        'planke
        '
        Me.planke.BackColor = System.Drawing.SystemColors.Control
        Me.planke.Cursor = System.Windows.Forms.Cursors.Default
        Me.planke.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.planke.ForeColor = System.Drawing.SystemColors.ControlText
        Me.planke.Location = New System.Drawing.Point(930, 243)
        Me.planke.Name = "planke"
        Me.planke.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.planke.Size = New System.Drawing.Size(72, 46)
        Me.planke.TabIndex = 195
        Me.planke.Text = "pk"
        Me.planke.UseVisualStyleBackColor = False
        '
        'epson
        '
        Me.epson.BackColor = System.Drawing.SystemColors.Control
        Me.epson.Cursor = System.Windows.Forms.Cursors.Default
        Me.epson.Font = New System.Drawing.Font("Symbol", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.epson.ForeColor = System.Drawing.SystemColors.ControlText
        Me.epson.Location = New System.Drawing.Point(856, 197)
        Me.epson.Name = "epson"
        Me.epson.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.epson.Size = New System.Drawing.Size(72, 47)
        Me.epson.TabIndex = 194
        Me.epson.Text = "e"
        Me.epson.UseVisualStyleBackColor = False
        '
        'cme
        '
        Me.cme.BackColor = System.Drawing.SystemColors.Control
        Me.cme.Cursor = System.Windows.Forms.Cursors.Default
        Me.cme.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cme.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cme.Location = New System.Drawing.Point(782, 197)
        Me.cme.Name = "cme"
        Me.cme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cme.Size = New System.Drawing.Size(72, 47)
        Me.cme.TabIndex = 193
        Me.cme.Text = "Me"
        Me.cme.UseVisualStyleBackColor = False
        '
        'btnce
        '
        Me.btnce.BackColor = System.Drawing.SystemColors.Control
        Me.btnce.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnce.Location = New System.Drawing.Point(709, 149)
        Me.btnce.Name = "btnce"
        Me.btnce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnce.Size = New System.Drawing.Size(72, 47)
        Me.btnce.TabIndex = 192
        Me.btnce.Text = "e"
        Me.btnce.UseVisualStyleBackColor = False
        '
        'cav
        '
        Me.cav.BackColor = System.Drawing.SystemColors.Control
        Me.cav.Cursor = System.Windows.Forms.Cursors.Default
        Me.cav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cav.Location = New System.Drawing.Point(709, 197)
        Me.cav.Name = "cav"
        Me.cav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cav.Size = New System.Drawing.Size(72, 47)
        Me.cav.TabIndex = 191
        Me.cav.Text = "Av"
        Me.cav.UseVisualStyleBackColor = False
        '
        'lght
        '
        Me.lght.BackColor = System.Drawing.SystemColors.Control
        Me.lght.Cursor = System.Windows.Forms.Cursors.Default
        Me.lght.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lght.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lght.Location = New System.Drawing.Point(635, 197)
        Me.lght.Name = "lght"
        Me.lght.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lght.Size = New System.Drawing.Size(72, 47)
        Me.lght.TabIndex = 190
        Me.lght.Text = "Light"
        Me.lght.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button22.Location = New System.Drawing.Point(733, 294)
        Me.Button22.Name = "Button22"
        Me.Button22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button22.Size = New System.Drawing.Size(97, 47)
        Me.Button22.TabIndex = 189
        Me.Button22.Text = "&Hype"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button23.Location = New System.Drawing.Point(635, 294)
        Me.Button23.Name = "Button23"
        Me.Button23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button23.Size = New System.Drawing.Size(98, 47)
        Me.Button23.TabIndex = 188
        Me.Button23.Text = "&Mode"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'grav
        '
        Me.grav.BackColor = System.Drawing.SystemColors.Control
        Me.grav.Cursor = System.Windows.Forms.Cursors.Default
        Me.grav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grav.Location = New System.Drawing.Point(709, 244)
        Me.grav.Name = "grav"
        Me.grav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grav.Size = New System.Drawing.Size(72, 47)
        Me.grav.TabIndex = 187
        Me.grav.Text = "g"
        Me.grav.UseVisualStyleBackColor = False
        '
        'btncosx
        '
        Me.btncosx.BackColor = System.Drawing.SystemColors.Control
        Me.btncosx.Cursor = System.Windows.Forms.Cursors.Default
        Me.btncosx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncosx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btncosx.Location = New System.Drawing.Point(1043, 349)
        Me.btncosx.Name = "btncosx"
        Me.btncosx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btncosx.Size = New System.Drawing.Size(88, 49)
        Me.btncosx.TabIndex = 186
        Me.btncosx.Text = "cosx"
        Me.btncosx.UseVisualStyleBackColor = False
        '
        'btnsinx
        '
        Me.btnsinx.BackColor = System.Drawing.SystemColors.Control
        Me.btnsinx.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnsinx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsinx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnsinx.Location = New System.Drawing.Point(955, 349)
        Me.btnsinx.Name = "btnsinx"
        Me.btnsinx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnsinx.Size = New System.Drawing.Size(88, 49)
        Me.btnsinx.TabIndex = 185
        Me.btnsinx.Text = "sinx"
        Me.btnsinx.UseVisualStyleBackColor = False
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(640, 117)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(568, 32)
        Me.Label108.TabIndex = 219
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(1085, 339)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 10)
        Me.Line2.TabIndex = 220
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(957, 348)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(259, 1)
        Me.Line1.TabIndex = 221
        '
        'richcalcdisplay
        '
        Me.richcalcdisplay.Location = New System.Drawing.Point(643, 54)
        Me.richcalcdisplay.Name = "richcalcdisplay"
        Me.richcalcdisplay.Size = New System.Drawing.Size(477, 64)
        Me.richcalcdisplay.TabIndex = 183
        Me.richcalcdisplay.Text = ""
        '
        'inv
        '
        Me.inv.BackColor = System.Drawing.Color.Red
        Me.inv.Cursor = System.Windows.Forms.Cursors.Default
        Me.inv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.inv.Location = New System.Drawing.Point(883, 16)
        Me.inv.Name = "inv"
        Me.inv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inv.Size = New System.Drawing.Size(50, 32)
        Me.inv.TabIndex = 182
        Me.inv.Text = "inv"
        Me.inv.Visible = False
        '
        'hyp
        '
        Me.hyp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.hyp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hyp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.hyp.Location = New System.Drawing.Point(832, 16)
        Me.hyp.Name = "hyp"
        Me.hyp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hyp.Size = New System.Drawing.Size(50, 32)
        Me.hyp.TabIndex = 180
        Me.hyp.Text = "HYP"
        Me.hyp.Visible = False
        '
        'shlight
        '
        Me.shlight.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.shlight.Cursor = System.Windows.Forms.Cursors.Default
        Me.shlight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shlight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.shlight.Location = New System.Drawing.Point(645, 16)
        Me.shlight.Name = "shlight"
        Me.shlight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.shlight.Size = New System.Drawing.Size(49, 32)
        Me.shlight.TabIndex = 179
        Me.shlight.Text = "shift"
        Me.shlight.Visible = False
        '
        'lrad
        '
        Me.lrad.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lrad.Cursor = System.Windows.Forms.Cursors.Default
        Me.lrad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lrad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lrad.Location = New System.Drawing.Point(779, 16)
        Me.lrad.Name = "lrad"
        Me.lrad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lrad.Size = New System.Drawing.Size(50, 32)
        Me.lrad.TabIndex = 178
        Me.lrad.Text = "rad"
        Me.lrad.Visible = False
        '
        'ldeg
        '
        Me.ldeg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ldeg.Cursor = System.Windows.Forms.Cursors.Default
        Me.ldeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldeg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ldeg.Location = New System.Drawing.Point(725, 16)
        Me.ldeg.Name = "ldeg"
        Me.ldeg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ldeg.Size = New System.Drawing.Size(49, 32)
        Me.ldeg.TabIndex = 177
        Me.ldeg.Text = "deg"
        '
        'lmem
        '
        Me.lmem.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lmem.Cursor = System.Windows.Forms.Cursors.Default
        Me.lmem.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lmem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lmem.Location = New System.Drawing.Point(693, 16)
        Me.lmem.Name = "lmem"
        Me.lmem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lmem.Size = New System.Drawing.Size(33, 32)
        Me.lmem.TabIndex = 176
        Me.lmem.Text = "M"
        Me.lmem.Visible = False
        '
        'lb_rev_rslt
        '
        Me.lb_rev_rslt.AutoSize = True
        Me.lb_rev_rslt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb_rev_rslt.Location = New System.Drawing.Point(354, 349)
        Me.lb_rev_rslt.Name = "lb_rev_rslt"
        Me.lb_rev_rslt.Size = New System.Drawing.Size(0, 20)
        Me.lb_rev_rslt.TabIndex = 35
        '
        'lb_reverse
        '
        Me.lb_reverse.AutoSize = True
        Me.lb_reverse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb_reverse.Location = New System.Drawing.Point(11, 358)
        Me.lb_reverse.Name = "lb_reverse"
        Me.lb_reverse.Size = New System.Drawing.Size(131, 20)
        Me.lb_reverse.TabIndex = 34
        Me.lb_reverse.Text = "Reverse Result ="
        '
        'btnbackuppath
        '
        Me.btnbackuppath.Location = New System.Drawing.Point(262, 522)
        Me.btnbackuppath.Name = "btnbackuppath"
        Me.btnbackuppath.Size = New System.Drawing.Size(92, 42)
        Me.btnbackuppath.TabIndex = 33
        Me.btnbackuppath.Text = "Change the backup path location:"
        Me.btnbackuppath.UseVisualStyleBackColor = True
        Me.btnbackuppath.Visible = False
        '
        'btnimportexport
        '
        Me.btnimportexport.Location = New System.Drawing.Point(363, 529)
        Me.btnimportexport.Name = "btnimportexport"
        Me.btnimportexport.Size = New System.Drawing.Size(87, 41)
        Me.btnimportexport.TabIndex = 32
        Me.btnimportexport.Text = "&Backup database"
        Me.btnimportexport.UseVisualStyleBackColor = True
        Me.btnimportexport.Visible = False
        '
        'btncancel
        '
        Me.btncancel.Enabled = False
        Me.btncancel.Location = New System.Drawing.Point(176, 525)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(85, 30)
        Me.btncancel.TabIndex = 30
        Me.btncancel.Text = "&Cancel"
        Me.btncancel.UseVisualStyleBackColor = True
        Me.btncancel.Visible = False
        '
        'btnrefresh_unitc
        '
        Me.btnrefresh_unitc.Location = New System.Drawing.Point(93, 533)
        Me.btnrefresh_unitc.Name = "btnrefresh_unitc"
        Me.btnrefresh_unitc.Size = New System.Drawing.Size(73, 33)
        Me.btnrefresh_unitc.TabIndex = 27
        Me.btnrefresh_unitc.Text = "a&Dd\Edit new unit\value"
        Me.btnrefresh_unitc.UseVisualStyleBackColor = True
        Me.btnrefresh_unitc.Visible = False
        '
        'btnrefresh_unitg
        '
        Me.btnrefresh_unitg.Location = New System.Drawing.Point(459, 517)
        Me.btnrefresh_unitg.Name = "btnrefresh_unitg"
        Me.btnrefresh_unitg.Size = New System.Drawing.Size(74, 50)
        Me.btnrefresh_unitg.TabIndex = 26
        Me.btnrefresh_unitg.Text = "&Add new Group"
        Me.btnrefresh_unitg.UseVisualStyleBackColor = True
        Me.btnrefresh_unitg.Visible = False
        '
        'lab_unitgroup
        '
        Me.lab_unitgroup.AutoSize = True
        Me.lab_unitgroup.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lab_unitgroup.Location = New System.Drawing.Point(10, 48)
        Me.lab_unitgroup.Name = "lab_unitgroup"
        Me.lab_unitgroup.Size = New System.Drawing.Size(163, 20)
        Me.lab_unitgroup.TabIndex = 25
        Me.lab_unitgroup.Text = "Unit conversion group"
        Me.lab_unitgroup.Visible = False
        '
        'lab_unitsconvert
        '
        Me.lab_unitsconvert.AutoSize = True
        Me.lab_unitsconvert.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lab_unitsconvert.Location = New System.Drawing.Point(13, 111)
        Me.lab_unitsconvert.Name = "lab_unitsconvert"
        Me.lab_unitsconvert.Size = New System.Drawing.Size(118, 20)
        Me.lab_unitsconvert.TabIndex = 24
        Me.lab_unitsconvert.Text = "Unit conversion"
        Me.lab_unitsconvert.Visible = False
        '
        'lab_entconvert
        '
        Me.lab_entconvert.AutoSize = True
        Me.lab_entconvert.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lab_entconvert.Location = New System.Drawing.Point(11, 178)
        Me.lab_entconvert.Name = "lab_entconvert"
        Me.lab_entconvert.Size = New System.Drawing.Size(169, 20)
        Me.lab_entconvert.TabIndex = 23
        Me.lab_entconvert.Text = "Enter conversion value"
        Me.lab_entconvert.Visible = False
        '
        'labunitconvert
        '
        Me.labunitconvert.AutoSize = True
        Me.labunitconvert.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.labunitconvert.Location = New System.Drawing.Point(11, 219)
        Me.labunitconvert.Name = "labunitconvert"
        Me.labunitconvert.Size = New System.Drawing.Size(175, 20)
        Me.labunitconvert.TabIndex = 22
        Me.labunitconvert.Text = "Unit Conversion value ="
        Me.labunitconvert.Visible = False
        '
        'btn_calcresults
        '
        Me.btn_calcresults.AutoSize = True
        Me.btn_calcresults.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn_calcresults.ImageIndex = 39
        Me.btn_calcresults.ImageList = Me.imageList1
        Me.btn_calcresults.Location = New System.Drawing.Point(355, 326)
        Me.btn_calcresults.Name = "btn_calcresults"
        Me.btn_calcresults.Size = New System.Drawing.Size(41, 41)
        Me.btn_calcresults.TabIndex = 21
        Me.btn_calcresults.UseVisualStyleBackColor = True
        Me.btn_calcresults.Visible = False
        '
        'lab_valueconvert
        '
        Me.lab_valueconvert.AutoSize = True
        Me.lab_valueconvert.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lab_valueconvert.Location = New System.Drawing.Point(13, 269)
        Me.lab_valueconvert.Name = "lab_valueconvert"

    End Sub

End Class
