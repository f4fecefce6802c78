<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnGetRegistrationPin = New System.Windows.Forms.Button
        Me.btnAddItem1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnDisplayMessage = New System.Windows.Forms.Button
        Me.btnClearScreen = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.lblDeviceStatus = New System.Windows.Forms.Label
        Me.lblDeviceModel = New System.Windows.Forms.Label
        Me.statusBottom = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnAddItem2 = New System.Windows.Forms.Button
        Me.btnAddItem3 = New System.Windows.Forms.Button
        Me.btnAddItem4 = New System.Windows.Forms.Button
        Me.btnTakePayment = New System.Windows.Forms.Button
        Me.listItems = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.timerDeviceStatus = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.statusBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnGetRegistrationPin
        '
        Me.btnGetRegistrationPin.Location = New System.Drawing.Point(507, 14)
        Me.btnGetRegistrationPin.Name = "btnGetRegistrationPin"
        Me.btnGetRegistrationPin.Size = New System.Drawing.Size(124, 23)
        Me.btnGetRegistrationPin.TabIndex = 0
        Me.btnGetRegistrationPin.Text = "Connect"
        Me.btnGetRegistrationPin.UseVisualStyleBackColor = True
        '
        'btnAddItem1
        '
        Me.btnAddItem1.Location = New System.Drawing.Point(441, 103)
        Me.btnAddItem1.Name = "btnAddItem1"
        Me.btnAddItem1.Size = New System.Drawing.Size(203, 67)
        Me.btnAddItem1.TabIndex = 1
        Me.btnAddItem1.Text = "Coffee - $1.50"
        Me.btnAddItem1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnDisplayMessage)
        Me.GroupBox1.Controls.Add(Me.btnClearScreen)
        Me.GroupBox1.Controls.Add(Me.btnRefresh)
        Me.GroupBox1.Controls.Add(Me.lblDeviceStatus)
        Me.GroupBox1.Controls.Add(Me.lblDeviceModel)
        Me.GroupBox1.Controls.Add(Me.btnGetRegistrationPin)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 75)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'btnDisplayMessage
        '
        Me.btnDisplayMessage.Location = New System.Drawing.Point(384, 43)
        Me.btnDisplayMessage.Name = "btnDisplayMessage"
        Me.btnDisplayMessage.Size = New System.Drawing.Size(117, 23)
        Me.btnDisplayMessage.TabIndex = 5
        Me.btnDisplayMessage.Text = "Display Message"
        Me.btnDisplayMessage.UseVisualStyleBackColor = True
        '
        'btnClearScreen
        '
        Me.btnClearScreen.Location = New System.Drawing.Point(507, 43)
        Me.btnClearScreen.Name = "btnClearScreen"
        Me.btnClearScreen.Size = New System.Drawing.Size(125, 23)
        Me.btnClearScreen.TabIndex = 4
        Me.btnClearScreen.Text = "Clear Screen"
        Me.btnClearScreen.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(384, 14)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(117, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'lblDeviceStatus
        '
        Me.lblDeviceStatus.AutoSize = True
        Me.lblDeviceStatus.Location = New System.Drawing.Point(6, 31)
        Me.lblDeviceStatus.Name = "lblDeviceStatus"
        Me.lblDeviceStatus.Size = New System.Drawing.Size(74, 13)
        Me.lblDeviceStatus.TabIndex = 2
        Me.lblDeviceStatus.Text = "Device Status"
        '
        'lblDeviceModel
        '
        Me.lblDeviceModel.AutoSize = True
        Me.lblDeviceModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviceModel.Location = New System.Drawing.Point(6, 16)
        Me.lblDeviceModel.Name = "lblDeviceModel"
        Me.lblDeviceModel.Size = New System.Drawing.Size(182, 13)
        Me.lblDeviceModel.TabIndex = 1
        Me.lblDeviceModel.Text = "Name and model of the Device"
        '
        'statusBottom
        '
        Me.statusBottom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.statusBottom.Location = New System.Drawing.Point(0, 559)
        Me.statusBottom.Name = "statusBottom"
        Me.statusBottom.Size = New System.Drawing.Size(656, 22)
        Me.statusBottom.TabIndex = 3
        Me.statusBottom.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(201, 17)
        Me.ToolStripStatusLabel1.Text = "Online"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(201, 17)
        Me.ToolStripStatusLabel2.Text = "IP:"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(201, 17)
        Me.ToolStripStatusLabel3.Text = "Serial #:"
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAddItem2
        '
        Me.btnAddItem2.Location = New System.Drawing.Point(441, 176)
        Me.btnAddItem2.Name = "btnAddItem2"
        Me.btnAddItem2.Size = New System.Drawing.Size(203, 67)
        Me.btnAddItem2.TabIndex = 4
        Me.btnAddItem2.Text = "Eggs - $2.90"
        Me.btnAddItem2.UseVisualStyleBackColor = True
        '
        'btnAddItem3
        '
        Me.btnAddItem3.Location = New System.Drawing.Point(441, 249)
        Me.btnAddItem3.Name = "btnAddItem3"
        Me.btnAddItem3.Size = New System.Drawing.Size(203, 67)
        Me.btnAddItem3.TabIndex = 5
        Me.btnAddItem3.Text = "Toast - $1.25"
        Me.btnAddItem3.UseVisualStyleBackColor = True
        '
        'btnAddItem4
        '
        Me.btnAddItem4.Location = New System.Drawing.Point(441, 322)
        Me.btnAddItem4.Name = "btnAddItem4"
        Me.btnAddItem4.Size = New System.Drawing.Size(203, 67)
        Me.btnAddItem4.TabIndex = 6
        Me.btnAddItem4.Text = "Oatmeal - $2.00"
        Me.btnAddItem4.UseVisualStyleBackColor = True
        '
        'btnTakePayment
        '
        Me.btnTakePayment.BackColor = System.Drawing.Color.Green
        Me.btnTakePayment.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.btnTakePayment.Location = New System.Drawing.Point(441, 488)
        Me.btnTakePayment.Name = "btnTakePayment"
        Me.btnTakePayment.Size = New System.Drawing.Size(203, 59)
        Me.btnTakePayment.TabIndex = 7
        Me.btnTakePayment.Text = "Take Payment"
        Me.btnTakePayment.UseVisualStyleBackColor = False
        '
        'listItems
        '
        Me.listItems.FormattingEnabled = True
        Me.listItems.Location = New System.Drawing.Point(12, 103)
        Me.listItems.MultiColumn = True
        Me.listItems.Name = "listItems"
        Me.listItems.Size = New System.Drawing.Size(423, 407)
        Me.listItems.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(207, 534)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Total"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 534)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Tax"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(43, 516)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 37)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "$0.00"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(244, 516)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(98, 37)
        Me.lblTotal.TabIndex = 12
        Me.lblTotal.Text = "$0.00"
        '
        'timerDeviceStatus
        '
        Me.timerDeviceStatus.Enabled = True
        Me.timerDeviceStatus.Interval = 5000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 581)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.listItems)
        Me.Controls.Add(Me.btnTakePayment)
        Me.Controls.Add(Me.btnAddItem4)
        Me.Controls.Add(Me.btnAddItem3)
        Me.Controls.Add(Me.btnAddItem2)
        Me.Controls.Add(Me.statusBottom)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnAddItem1)
        Me.Name = "frmMain"
        Me.Text = "POS Device Example"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.statusBottom.ResumeLayout(False)
        Me.statusBottom.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGetRegistrationPin As System.Windows.Forms.Button
    Friend WithEvents btnAddItem1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDeviceStatus As System.Windows.Forms.Label
    Friend WithEvents lblDeviceModel As System.Windows.Forms.Label
    Friend WithEvents statusBottom As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnAddItem2 As System.Windows.Forms.Button
    Friend WithEvents btnAddItem3 As System.Windows.Forms.Button
    Friend WithEvents btnAddItem4 As System.Windows.Forms.Button
    Friend WithEvents btnTakePayment As System.Windows.Forms.Button
    Friend WithEvents listItems As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnDisplayMessage As System.Windows.Forms.Button
    Friend WithEvents btnClearScreen As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents timerDeviceStatus As System.Windows.Forms.Timer

End Class
