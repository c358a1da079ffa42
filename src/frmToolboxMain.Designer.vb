<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolboxMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToolboxMain))
        Me.picJ1939PABS = New System.Windows.Forms.PictureBox()
        Me.picExit = New System.Windows.Forms.PictureBox()
        Me.picOnGuard = New System.Windows.Forms.PictureBox()
        Me.tbExit = New System.Windows.Forms.TextBox()
        Me.picECAS_CAN2 = New System.Windows.Forms.PictureBox()
        Me.picJ1708Toolbox = New System.Windows.Forms.PictureBox()
        Me.picUtilities = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.picLDW = New System.Windows.Forms.PictureBox()
        Me.Button_J1708Toolbox = New System.Windows.Forms.Button()
        Me.Button_J1939PABS = New System.Windows.Forms.Button()
        Me.Button_OnGuard = New System.Windows.Forms.Button()
        Me.Button_ECAS_CAN2 = New System.Windows.Forms.Button()
        Me.Button_LDW = New System.Windows.Forms.Button()
        Me.Button_Utilities = New System.Windows.Forms.Button()
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.Button_ECUProg = New System.Windows.Forms.Button()
        Me.picECUProg = New System.Windows.Forms.PictureBox()
        Me.ToolTipAMProg = New System.Windows.Forms.ToolTip(Me.components)
        Me.picEBS = New System.Windows.Forms.PictureBox()
        Me.Button_EBS = New System.Windows.Forms.Button()
        CType(Me.picJ1939PABS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOnGuard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picECAS_CAN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJ1708Toolbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLDW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picECUProg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picJ1939PABS
        '
        Me.picJ1939PABS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picJ1939PABS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJ1939PABS.Image = CType(resources.GetObject("picJ1939PABS.Image"), System.Drawing.Image)
        Me.picJ1939PABS.InitialImage = CType(resources.GetObject("picJ1939PABS.InitialImage"), System.Drawing.Image)
        Me.picJ1939PABS.Location = New System.Drawing.Point(103, 121)
        Me.picJ1939PABS.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picJ1939PABS.Name = "picJ1939PABS"
        Me.picJ1939PABS.Size = New System.Drawing.Size(141, 127)
        Me.picJ1939PABS.TabIndex = 0
        Me.picJ1939PABS.TabStop = False
        '
        'picExit
        '
        Me.picExit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picExit.Image = CType(resources.GetObject("picExit.Image"), System.Drawing.Image)
        Me.picExit.Location = New System.Drawing.Point(840, 575)
        Me.picExit.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picExit.Name = "picExit"
        Me.picExit.Size = New System.Drawing.Size(55, 55)
        Me.picExit.TabIndex = 1
        Me.picExit.TabStop = False
        '
        'picOnGuard
        '
        Me.picOnGuard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picOnGuard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picOnGuard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picOnGuard.Image = CType(resources.GetObject("picOnGuard.Image"), System.Drawing.Image)
        Me.picOnGuard.Location = New System.Drawing.Point(397, 121)
        Me.picOnGuard.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picOnGuard.Name = "picOnGuard"
        Me.picOnGuard.Size = New System.Drawing.Size(141, 127)
        Me.picOnGuard.TabIndex = 3
        Me.picOnGuard.TabStop = False
        '
        'tbExit
        '
        Me.tbExit.BackColor = System.Drawing.Color.SteelBlue
        Me.tbExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tbExit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExit.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.tbExit.Location = New System.Drawing.Point(827, 638)
        Me.tbExit.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.tbExit.Name = "tbExit"
        Me.tbExit.Size = New System.Drawing.Size(81, 26)
        Me.tbExit.TabIndex = 9
        Me.tbExit.TabStop = False
        Me.tbExit.Text = "Exit"
        Me.tbExit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'picECAS_CAN2
        '
        Me.picECAS_CAN2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picECAS_CAN2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picECAS_CAN2.Image = CType(resources.GetObject("picECAS_CAN2.Image"), System.Drawing.Image)
        Me.picECAS_CAN2.Location = New System.Drawing.Point(689, 121)
        Me.picECAS_CAN2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picECAS_CAN2.Name = "picECAS_CAN2"
        Me.picECAS_CAN2.Size = New System.Drawing.Size(141, 127)
        Me.picECAS_CAN2.TabIndex = 10
        Me.picECAS_CAN2.TabStop = False
        '
        'picJ1708Toolbox
        '
        Me.picJ1708Toolbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picJ1708Toolbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picJ1708Toolbox.Image = CType(resources.GetObject("picJ1708Toolbox.Image"), System.Drawing.Image)
        Me.picJ1708Toolbox.Location = New System.Drawing.Point(397, 300)
        Me.picJ1708Toolbox.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picJ1708Toolbox.Name = "picJ1708Toolbox"
        Me.picJ1708Toolbox.Size = New System.Drawing.Size(141, 127)
        Me.picJ1708Toolbox.TabIndex = 11
        Me.picJ1708Toolbox.TabStop = False
        '
        'picUtilities
        '
        Me.picUtilities.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picUtilities.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picUtilities.Image = CType(resources.GetObject("picUtilities.Image"), System.Drawing.Image)
        Me.picUtilities.Location = New System.Drawing.Point(689, 300)
        Me.picUtilities.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picUtilities.Name = "picUtilities"
        Me.picUtilities.Size = New System.Drawing.Size(141, 127)
        Me.picUtilities.TabIndex = 12
        Me.picUtilities.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(254, 12)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(438, 103)
        Me.PictureBox7.TabIndex = 13
        Me.PictureBox7.TabStop = False
        '
        'picLDW
        '
        Me.picLDW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picLDW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLDW.Image = CType(resources.GetObject("picLDW.Image"), System.Drawing.Image)
        Me.picLDW.Location = New System.Drawing.Point(103, 300)
        Me.picLDW.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picLDW.Name = "picLDW"
        Me.picLDW.Size = New System.Drawing.Size(141, 127)
        Me.picLDW.TabIndex = 14
        Me.picLDW.TabStop = False
        '
        'Button_J1708Toolbox
        '
        Me.Button_J1708Toolbox.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_J1708Toolbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_J1708Toolbox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_J1708Toolbox.ForeColor = System.Drawing.Color.White
        Me.Button_J1708Toolbox.Location = New System.Drawing.Point(367, 433)
        Me.Button_J1708Toolbox.Name = "Button_J1708Toolbox"
        Me.Button_J1708Toolbox.Size = New System.Drawing.Size(208, 28)
        Me.Button_J1708Toolbox.TabIndex = 4
        Me.Button_J1708Toolbox.Text = "J1708 TOOLBOX"
        Me.Button_J1708Toolbox.UseVisualStyleBackColor = False
        '
        'Button_J1939PABS
        '
        Me.Button_J1939PABS.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_J1939PABS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_J1939PABS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_J1939PABS.ForeColor = System.Drawing.Color.White
        Me.Button_J1939PABS.Location = New System.Drawing.Point(60, 254)
        Me.Button_J1939PABS.Name = "Button_J1939PABS"
        Me.Button_J1939PABS.Size = New System.Drawing.Size(222, 28)
        Me.Button_J1939PABS.TabIndex = 0
        Me.Button_J1939PABS.Text = "Pneumatic ABS (J1939)"
        Me.Button_J1939PABS.UseVisualStyleBackColor = False
        '
        'Button_OnGuard
        '
        Me.Button_OnGuard.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_OnGuard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_OnGuard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OnGuard.ForeColor = System.Drawing.Color.White
        Me.Button_OnGuard.Location = New System.Drawing.Point(362, 254)
        Me.Button_OnGuard.Name = "Button_OnGuard"
        Me.Button_OnGuard.Size = New System.Drawing.Size(208, 28)
        Me.Button_OnGuard.TabIndex = 1
        Me.Button_OnGuard.Text = "OnGuard"
        Me.Button_OnGuard.UseVisualStyleBackColor = False
        '
        'Button_ECAS_CAN2
        '
        Me.Button_ECAS_CAN2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_ECAS_CAN2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ECAS_CAN2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ECAS_CAN2.ForeColor = System.Drawing.Color.White
        Me.Button_ECAS_CAN2.Location = New System.Drawing.Point(633, 254)
        Me.Button_ECAS_CAN2.Name = "Button_ECAS_CAN2"
        Me.Button_ECAS_CAN2.Size = New System.Drawing.Size(247, 28)
        Me.Button_ECAS_CAN2.TabIndex = 2
        Me.Button_ECAS_CAN2.Text = "ECAS CAN 2 (Truck and Bus)"
        Me.Button_ECAS_CAN2.UseVisualStyleBackColor = False
        '
        'Button_LDW
        '
        Me.Button_LDW.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_LDW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_LDW.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_LDW.ForeColor = System.Drawing.Color.White
        Me.Button_LDW.Location = New System.Drawing.Point(60, 433)
        Me.Button_LDW.Name = "Button_LDW"
        Me.Button_LDW.Size = New System.Drawing.Size(222, 28)
        Me.Button_LDW.TabIndex = 3
        Me.Button_LDW.Text = "OnLane LDW"
        Me.Button_LDW.UseVisualStyleBackColor = False
        '
        'Button_Utilities
        '
        Me.Button_Utilities.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_Utilities.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Utilities.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Utilities.ForeColor = System.Drawing.Color.White
        Me.Button_Utilities.Location = New System.Drawing.Point(651, 433)
        Me.Button_Utilities.Name = "Button_Utilities"
        Me.Button_Utilities.Size = New System.Drawing.Size(208, 28)
        Me.Button_Utilities.TabIndex = 5
        Me.Button_Utilities.Text = "Utilities"
        Me.Button_Utilities.UseVisualStyleBackColor = False
        '
        'OpenFile
        '
        Me.OpenFile.FileName = "Choose File For Download"
        '
        'Button_ECUProg
        '
        Me.Button_ECUProg.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_ECUProg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ECUProg.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ECUProg.ForeColor = System.Drawing.Color.White
        Me.Button_ECUProg.Location = New System.Drawing.Point(362, 636)
        Me.Button_ECUProg.Name = "Button_ECUProg"
        Me.Button_ECUProg.Size = New System.Drawing.Size(213, 28)
        Me.Button_ECUProg.TabIndex = 16
        Me.Button_ECUProg.Text = "Aftermarket Programming"
        Me.Button_ECUProg.UseVisualStyleBackColor = False
        '
        'picECUProg
        '
        Me.picECUProg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picECUProg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picECUProg.Image = CType(resources.GetObject("picECUProg.Image"), System.Drawing.Image)
        Me.picECUProg.Location = New System.Drawing.Point(397, 482)
        Me.picECUProg.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picECUProg.Name = "picECUProg"
        Me.picECUProg.Size = New System.Drawing.Size(148, 148)
        Me.picECUProg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picECUProg.TabIndex = 17
        Me.picECUProg.TabStop = False
        '
        'picEBS
        '
        Me.picEBS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picEBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEBS.Image = CType(resources.GetObject("picEBS.Image"), System.Drawing.Image)
        Me.picEBS.Location = New System.Drawing.Point(103, 482)
        Me.picEBS.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.picEBS.Name = "picEBS"
        Me.picEBS.Size = New System.Drawing.Size(141, 148)
        Me.picEBS.TabIndex = 18
        Me.picEBS.TabStop = False
        '
        'Button_EBS
        '
        Me.Button_EBS.BackColor = System.Drawing.Color.SteelBlue
        Me.Button_EBS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EBS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_EBS.ForeColor = System.Drawing.Color.White
        Me.Button_EBS.Location = New System.Drawing.Point(60, 636)
        Me.Button_EBS.Name = "Button_EBS"
        Me.Button_EBS.Size = New System.Drawing.Size(222, 28)
        Me.Button_EBS.TabIndex = 19
        Me.Button_EBS.Text = "EBS"
        Me.Button_EBS.UseVisualStyleBackColor = False
        '
        'frmToolboxMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(930, 679)
        Me.Controls.Add(Me.Button_EBS)
        Me.Controls.Add(Me.picEBS)
        Me.Controls.Add(Me.Button_ECUProg)
        Me.Controls.Add(Me.picECUProg)
        Me.Controls.Add(Me.Button_Utilities)
        Me.Controls.Add(Me.Button_LDW)
        Me.Controls.Add(Me.Button_ECAS_CAN2)
        Me.Controls.Add(Me.Button_OnGuard)
        Me.Controls.Add(Me.Button_J1939PABS)
        Me.Controls.Add(Me.Button_J1708Toolbox)
        Me.Controls.Add(Me.picLDW)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.picUtilities)
        Me.Controls.Add(Me.picJ1708Toolbox)
        Me.Controls.Add(Me.picECAS_CAN2)
        Me.Controls.Add(Me.tbExit)
        Me.Controls.Add(Me.picOnGuard)
        Me.Controls.Add(Me.picExit)
        Me.Controls.Add(Me.picJ1939PABS)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Name = "frmToolboxMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Solmeza MIRABEX TOOLBOX"
        CType(Me.picJ1939PABS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOnGuard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picECAS_CAN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJ1708Toolbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLDW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picECUProg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents picJ1939PABS As System.Windows.Forms.PictureBox
    Friend WithEvents picExit As System.Windows.Forms.PictureBox
    Friend WithEvents picOnGuard As System.Windows.Forms.PictureBox
    Friend WithEvents tbExit As System.Windows.Forms.TextBox
    Friend WithEvents picECAS_CAN2 As System.Windows.Forms.PictureBox
    Friend WithEvents picJ1708Toolbox As System.Windows.Forms.PictureBox
    Friend WithEvents picUtilities As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents picLDW As System.Windows.Forms.PictureBox
    Friend WithEvents Button_J1708Toolbox As System.Windows.Forms.Button
    Friend WithEvents Button_J1939PABS As System.Windows.Forms.Button
    Friend WithEvents Button_OnGuard As System.Windows.Forms.Button
    Friend WithEvents Button_ECAS_CAN2 As System.Windows.Forms.Button
    Friend WithEvents Button_LDW As System.Windows.Forms.Button
    Friend WithEvents Button_Utilities As System.Windows.Forms.Button
    Friend WithEvents OpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button_ECUProg As System.Windows.Forms.Button
    Friend WithEvents picECUProg As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTipAMProg As System.Windows.Forms.ToolTip
    Friend WithEvents picEBS As System.Windows.Forms.PictureBox
    Friend WithEvents Button_EBS As System.Windows.Forms.Button

End Class
