<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UtilitiesMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UtilitiesMenu))
        Me.picExit = New System.Windows.Forms.PictureBox()
        Me.lblQuickStartManual = New System.Windows.Forms.Label()
        Me.lblAdapterSelection = New System.Windows.Forms.Label()
        Me.lblJ1939BusMonitor = New System.Windows.Forms.Label()
        Me.lblSWUpdates = New System.Windows.Forms.Label()
        Me.lblRevHistory = New System.Windows.Forms.Label()
        Me.lblRegInfo = New System.Windows.Forms.Label()
        Me.lblLookup = New System.Windows.Forms.Label()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picExit
        '
        Me.picExit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picExit.Image = CType(resources.GetObject("picExit.Image"), System.Drawing.Image)
        Me.picExit.Location = New System.Drawing.Point(318, 472)
        Me.picExit.Name = "picExit"
        Me.picExit.Size = New System.Drawing.Size(55, 55)
        Me.picExit.TabIndex = 3
        Me.picExit.TabStop = False
        '
        'lblQuickStartManual
        '
        Me.lblQuickStartManual.BackColor = System.Drawing.Color.SteelBlue
        Me.lblQuickStartManual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQuickStartManual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblQuickStartManual.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblQuickStartManual.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuickStartManual.ForeColor = System.Drawing.Color.White
        Me.lblQuickStartManual.Location = New System.Drawing.Point(39, 39)
        Me.lblQuickStartManual.Name = "lblQuickStartManual"
        Me.lblQuickStartManual.Size = New System.Drawing.Size(335, 29)
        Me.lblQuickStartManual.TabIndex = 4
        Me.lblQuickStartManual.Text = "TOOLBOX Quick Start Guide"
        Me.lblQuickStartManual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdapterSelection
        '
        Me.lblAdapterSelection.BackColor = System.Drawing.Color.SteelBlue
        Me.lblAdapterSelection.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAdapterSelection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAdapterSelection.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblAdapterSelection.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdapterSelection.ForeColor = System.Drawing.Color.White
        Me.lblAdapterSelection.Location = New System.Drawing.Point(39, 99)
        Me.lblAdapterSelection.Name = "lblAdapterSelection"
        Me.lblAdapterSelection.Size = New System.Drawing.Size(335, 29)
        Me.lblAdapterSelection.TabIndex = 5
        Me.lblAdapterSelection.Text = "Adapter Selection"
        Me.lblAdapterSelection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJ1939BusMonitor
        '
        Me.lblJ1939BusMonitor.BackColor = System.Drawing.Color.SteelBlue
        Me.lblJ1939BusMonitor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblJ1939BusMonitor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblJ1939BusMonitor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblJ1939BusMonitor.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJ1939BusMonitor.ForeColor = System.Drawing.Color.White
        Me.lblJ1939BusMonitor.Location = New System.Drawing.Point(39, 162)
        Me.lblJ1939BusMonitor.Name = "lblJ1939BusMonitor"
        Me.lblJ1939BusMonitor.Size = New System.Drawing.Size(335, 29)
        Me.lblJ1939BusMonitor.TabIndex = 6
        Me.lblJ1939BusMonitor.Text = "J1939 Bus Monitor"
        Me.lblJ1939BusMonitor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSWUpdates
        '
        Me.lblSWUpdates.BackColor = System.Drawing.Color.SteelBlue
        Me.lblSWUpdates.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSWUpdates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSWUpdates.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblSWUpdates.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSWUpdates.ForeColor = System.Drawing.Color.White
        Me.lblSWUpdates.Location = New System.Drawing.Point(39, 225)
        Me.lblSWUpdates.Name = "lblSWUpdates"
        Me.lblSWUpdates.Size = New System.Drawing.Size(335, 29)
        Me.lblSWUpdates.TabIndex = 7
        Me.lblSWUpdates.Text = "Check for Software Updates"
        Me.lblSWUpdates.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRevHistory
        '
        Me.lblRevHistory.BackColor = System.Drawing.Color.SteelBlue
        Me.lblRevHistory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRevHistory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRevHistory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblRevHistory.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRevHistory.ForeColor = System.Drawing.Color.White
        Me.lblRevHistory.Location = New System.Drawing.Point(39, 285)
        Me.lblRevHistory.Name = "lblRevHistory"
        Me.lblRevHistory.Size = New System.Drawing.Size(335, 29)
        Me.lblRevHistory.TabIndex = 8
        Me.lblRevHistory.Text = "Revision History"
        Me.lblRevHistory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRegInfo
        '
        Me.lblRegInfo.BackColor = System.Drawing.Color.SteelBlue
        Me.lblRegInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRegInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRegInfo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblRegInfo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegInfo.ForeColor = System.Drawing.Color.White
        Me.lblRegInfo.Location = New System.Drawing.Point(38, 347)
        Me.lblRegInfo.Name = "lblRegInfo"
        Me.lblRegInfo.Size = New System.Drawing.Size(335, 29)
        Me.lblRegInfo.TabIndex = 9
        Me.lblRegInfo.Text = "Registration Options"
        Me.lblRegInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLookup
        '
        Me.lblLookup.BackColor = System.Drawing.Color.SteelBlue
        Me.lblLookup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLookup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLookup.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblLookup.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLookup.ForeColor = System.Drawing.Color.White
        Me.lblLookup.Location = New System.Drawing.Point(38, 407)
        Me.lblLookup.Name = "lblLookup"
        Me.lblLookup.Size = New System.Drawing.Size(335, 29)
        Me.lblLookup.TabIndex = 10
        Me.lblLookup.Text = "DTC/ Maintenance Manual Lookup"
        Me.lblLookup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UtilitiesMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(410, 539)
        Me.Controls.Add(Me.lblLookup)
        Me.Controls.Add(Me.lblRegInfo)
        Me.Controls.Add(Me.lblRevHistory)
        Me.Controls.Add(Me.lblSWUpdates)
        Me.Controls.Add(Me.lblJ1939BusMonitor)
        Me.Controls.Add(Me.lblAdapterSelection)
        Me.Controls.Add(Me.lblQuickStartManual)
        Me.Controls.Add(Me.picExit)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "UtilitiesMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solmeza MIRABEX TOOLBOX Utilities Menu"
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picExit As System.Windows.Forms.PictureBox
    Friend WithEvents lblQuickStartManual As System.Windows.Forms.Label
    Friend WithEvents lblAdapterSelection As System.Windows.Forms.Label
    Friend WithEvents lblJ1939BusMonitor As System.Windows.Forms.Label
    Friend WithEvents lblSWUpdates As System.Windows.Forms.Label
    Friend WithEvents lblRevHistory As System.Windows.Forms.Label
    Friend WithEvents lblRegInfo As System.Windows.Forms.Label
    Friend WithEvents lblLookup As System.Windows.Forms.Label
End Class
