Partial Class PP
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
    Friend WithEvents MM As System.Windows.Forms.MainMenu
    Friend WithEvents mFile As System.Windows.Forms.MenuItem
    Friend WithEvents mOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mLine1 As System.Windows.Forms.MenuItem
    Friend WithEvents mExit As System.Windows.Forms.MenuItem
    Friend WithEvents PB As System.Windows.Forms.PictureBox
    Friend WithEvents p1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents OpenDlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SB As System.Windows.Forms.StatusBar
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSN As System.Windows.Forms.MenuItem
    Friend WithEvents mSSI As System.Windows.Forms.MenuItem
    Friend WithEvents mSAS As System.Windows.Forms.MenuItem
    Friend WithEvents mSCI As System.Windows.Forms.MenuItem
    Friend WithEvents mOptions As System.Windows.Forms.MenuItem
    Friend WithEvents mBS As System.Windows.Forms.MenuItem
    Friend WithEvents mBSNone As System.Windows.Forms.MenuItem
    Friend WithEvents mBSFixedSingle As System.Windows.Forms.MenuItem
    Friend WithEvents mBSFixed3D As System.Windows.Forms.MenuItem
    Friend WithEvents mBackImage As System.Windows.Forms.MenuItem
    Friend WithEvents lFileSize As System.Windows.Forms.Label
    Friend WithEvents lFileName As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents gbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents mAbout As System.Windows.Forms.MenuItem
    Friend WithEvents lPhyDimHeight As System.Windows.Forms.Label
    Friend WithEvents lPhyDimWidth As System.Windows.Forms.Label
    Friend WithEvents lPDH As System.Windows.Forms.Label
    Friend WithEvents lPDW As System.Windows.Forms.Label
    Friend WithEvents gbPhy As System.Windows.Forms.GroupBox
    Friend WithEvents lbResolution As System.Windows.Forms.Label
    Friend WithEvents mBackColor As System.Windows.Forms.MenuItem
    Friend WithEvents ColorDlg As System.Windows.Forms.ColorDialog
    Friend WithEvents mLine2 As System.Windows.Forms.MenuItem
    Friend WithEvents mLine3 As System.Windows.Forms.MenuItem
    Friend WithEvents lVertRes As System.Windows.Forms.Label
    Friend WithEvents mImageDetails As System.Windows.Forms.MenuItem
    Friend WithEvents PD As System.Windows.Forms.Panel
    Friend WithEvents gbRes As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lHorizRes As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PP))
        Me.MM = New System.Windows.Forms.MainMenu
        Me.mFile = New System.Windows.Forms.MenuItem
        Me.mOpen = New System.Windows.Forms.MenuItem
        Me.mLine1 = New System.Windows.Forms.MenuItem
        Me.mExit = New System.Windows.Forms.MenuItem
        Me.mOptions = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mSN = New System.Windows.Forms.MenuItem
        Me.mSSI = New System.Windows.Forms.MenuItem
        Me.mSAS = New System.Windows.Forms.MenuItem
        Me.mSCI = New System.Windows.Forms.MenuItem
        Me.mBS = New System.Windows.Forms.MenuItem
        Me.mBSNone = New System.Windows.Forms.MenuItem
        Me.mBSFixedSingle = New System.Windows.Forms.MenuItem
        Me.mBSFixed3D = New System.Windows.Forms.MenuItem
        Me.mLine2 = New System.Windows.Forms.MenuItem
        Me.mBackColor = New System.Windows.Forms.MenuItem
        Me.mBackImage = New System.Windows.Forms.MenuItem
        Me.mLine3 = New System.Windows.Forms.MenuItem
        Me.mImageDetails = New System.Windows.Forms.MenuItem
        Me.mAbout = New System.Windows.Forms.MenuItem
        Me.PB = New System.Windows.Forms.PictureBox
        Me.SB = New System.Windows.Forms.StatusBar
        Me.p1 = New System.Windows.Forms.StatusBarPanel
        Me.OpenDlg = New System.Windows.Forms.OpenFileDialog
        Me.ColorDlg = New System.Windows.Forms.ColorDialog
        Me.PD = New System.Windows.Forms.Panel
        Me.gbInfo = New System.Windows.Forms.GroupBox
        Me.lFileName = New System.Windows.Forms.Label
        Me.lFileSize = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.gbPhy = New System.Windows.Forms.GroupBox
        Me.lPhyDimHeight = New System.Windows.Forms.Label
        Me.lPhyDimWidth = New System.Windows.Forms.Label
        Me.lPDH = New System.Windows.Forms.Label
        Me.lPDW = New System.Windows.Forms.Label
        Me.gbRes = New System.Windows.Forms.GroupBox
        Me.lVertRes = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lHorizRes = New System.Windows.Forms.Label
        Me.lbResolution = New System.Windows.Forms.Label
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PD.SuspendLayout()
        Me.gbInfo.SuspendLayout()
        Me.gbPhy.SuspendLayout()
        Me.gbRes.SuspendLayout()
        Me.SuspendLayout()
        '
        'MM
        '
        Me.MM.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mFile, Me.mOptions, Me.mAbout})
        '
        'mFile
        '
        Me.mFile.Index = 0
        Me.mFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mOpen, Me.mLine1, Me.mExit})
        Me.mFile.Text = "File"
        '
        'mOpen
        '
        Me.mOpen.Index = 0
        Me.mOpen.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mOpen.Text = "Open"
        '
        'mLine1
        '
        Me.mLine1.Index = 1
        Me.mLine1.Text = "-"
        '
        'mExit
        '
        Me.mExit.Index = 2
        Me.mExit.Shortcut = System.Windows.Forms.Shortcut.CtrlE
        Me.mExit.Text = "Exit"
        '
        'mOptions
        '
        Me.mOptions.Index = 1
        Me.mOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.mBS, Me.mLine2, Me.mBackColor, Me.mBackImage, Me.mLine3, Me.mImageDetails})
        Me.mOptions.Text = "Options"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSN, Me.mSSI, Me.mSAS, Me.mSCI})
        Me.MenuItem1.Text = "Size"
        '
        'mSN
        '
        Me.mSN.Index = 0
        Me.mSN.Text = "Normal"
        '
        'mSSI
        '
        Me.mSSI.Index = 1
        Me.mSSI.Text = "Stretch Image"
        '
        'mSAS
        '
        Me.mSAS.Index = 2
        Me.mSAS.Text = "Auto Size"
        '
        'mSCI
        '
        Me.mSCI.Index = 3
        Me.mSCI.Text = "Center Image"
        '
        'mBS
        '
        Me.mBS.Index = 1
        Me.mBS.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mBSNone, Me.mBSFixedSingle, Me.mBSFixed3D})
        Me.mBS.Text = "Border Style"
        '
        'mBSNone
        '
        Me.mBSNone.Index = 0
        Me.mBSNone.Text = "None"
        '
        'mBSFixedSingle
        '
        Me.mBSFixedSingle.Index = 1
        Me.mBSFixedSingle.Text = "Fixed Single"
        '
        'mBSFixed3D
        '
        Me.mBSFixed3D.Index = 2
        Me.mBSFixed3D.Text = "Fixed 3D"
        '
        'mLine2
        '
        Me.mLine2.Index = 2
        Me.mLine2.Text = "-"
        '
        'mBackColor
        '
        Me.mBackColor.Index = 3
        Me.mBackColor.Text = "Back Color"
        '
        'mBackImage
        '
        Me.mBackImage.Index = 4
        Me.mBackImage.Text = "Background Image"
        '
        'mLine3
        '
        Me.mLine3.Index = 5
        Me.mLine3.Text = "-"
        '
        'mImageDetails
        '
        Me.mImageDetails.Checked = True
        Me.mImageDetails.Index = 6
        Me.mImageDetails.Text = "Image Details"
        '
        'mAbout
        '
        Me.mAbout.Index = 2
        Me.mAbout.Text = "About"
        '
        'PB
        '
        Me.PB.BackColor = System.Drawing.SystemColors.Control
        Me.PB.BackgroundImage = CType(resources.GetObject("PB.BackgroundImage"), System.Drawing.Image)
        Me.PB.Location = New System.Drawing.Point(0, 0)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(488, 344)
        Me.PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PB.TabIndex = 0
        Me.PB.TabStop = False
        '
        'SB
        '
        Me.SB.Location = New System.Drawing.Point(0, 417)
        Me.SB.Name = "SB"
        Me.SB.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.p1})
        Me.SB.ShowPanels = True
        Me.SB.Size = New System.Drawing.Size(488, 16)
        Me.SB.TabIndex = 1
        '
        'p1
        '
        Me.p1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.p1.Width = 472
        '
        'OpenDlg
        '
        '
        'PD
        '
        Me.PD.BackgroundImage = CType(resources.GetObject("PD.BackgroundImage"), System.Drawing.Image)
        Me.PD.Controls.Add(Me.gbInfo)
        Me.PD.Controls.Add(Me.gbPhy)
        Me.PD.Controls.Add(Me.gbRes)
        Me.PD.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PD.Enabled = False
        Me.PD.Location = New System.Drawing.Point(0, 345)
        Me.PD.Name = "PD"
        Me.PD.Size = New System.Drawing.Size(488, 72)
        Me.PD.TabIndex = 8
        '
        'gbInfo
        '
        Me.gbInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbInfo.Controls.Add(Me.lFileName)
        Me.gbInfo.Controls.Add(Me.lFileSize)
        Me.gbInfo.Controls.Add(Me.Label4)
        Me.gbInfo.Controls.Add(Me.Label5)
        Me.gbInfo.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbInfo.Location = New System.Drawing.Point(296, 8)
        Me.gbInfo.Name = "gbInfo"
        Me.gbInfo.Size = New System.Drawing.Size(184, 56)
        Me.gbInfo.TabIndex = 16
        Me.gbInfo.TabStop = False
        Me.gbInfo.Text = "Physical Dimension:"
        '
        'lFileName
        '
        Me.lFileName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lFileName.Location = New System.Drawing.Point(48, 32)
        Me.lFileName.Name = "lFileName"
        Me.lFileName.Size = New System.Drawing.Size(128, 16)
        Me.lFileName.TabIndex = 20
        Me.lFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFileSize
        '
        Me.lFileSize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lFileSize.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFileSize.Location = New System.Drawing.Point(48, 16)
        Me.lFileSize.Name = "lFileSize"
        Me.lFileSize.Size = New System.Drawing.Size(128, 16)
        Me.lFileSize.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Name:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Size:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbPhy
        '
        Me.gbPhy.BackColor = System.Drawing.Color.Transparent
        Me.gbPhy.Controls.Add(Me.lPhyDimHeight)
        Me.gbPhy.Controls.Add(Me.lPhyDimWidth)
        Me.gbPhy.Controls.Add(Me.lPDH)
        Me.gbPhy.Controls.Add(Me.lPDW)
        Me.gbPhy.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPhy.Location = New System.Drawing.Point(152, 8)
        Me.gbPhy.Name = "gbPhy"
        Me.gbPhy.Size = New System.Drawing.Size(136, 56)
        Me.gbPhy.TabIndex = 15
        Me.gbPhy.TabStop = False
        Me.gbPhy.Text = "Physical Dimension:"
        '
        'lPhyDimHeight
        '
        Me.lPhyDimHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lPhyDimHeight.Location = New System.Drawing.Point(48, 32)
        Me.lPhyDimHeight.Name = "lPhyDimHeight"
        Me.lPhyDimHeight.Size = New System.Drawing.Size(80, 16)
        Me.lPhyDimHeight.TabIndex = 20
        Me.lPhyDimHeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPhyDimWidth
        '
        Me.lPhyDimWidth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lPhyDimWidth.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lPhyDimWidth.Location = New System.Drawing.Point(48, 16)
        Me.lPhyDimWidth.Name = "lPhyDimWidth"
        Me.lPhyDimWidth.Size = New System.Drawing.Size(80, 16)
        Me.lPhyDimWidth.TabIndex = 19
        '
        'lPDH
        '
        Me.lPDH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPDH.Location = New System.Drawing.Point(8, 32)
        Me.lPDH.Name = "lPDH"
        Me.lPDH.Size = New System.Drawing.Size(40, 16)
        Me.lPDH.TabIndex = 18
        Me.lPDH.Text = "Height:"
        Me.lPDH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lPDW
        '
        Me.lPDW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPDW.Location = New System.Drawing.Point(8, 16)
        Me.lPDW.Name = "lPDW"
        Me.lPDW.Size = New System.Drawing.Size(40, 16)
        Me.lPDW.TabIndex = 17
        Me.lPDW.Text = "Width:"
        Me.lPDW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbRes
        '
        Me.gbRes.BackColor = System.Drawing.Color.Transparent
        Me.gbRes.Controls.Add(Me.lVertRes)
        Me.gbRes.Controls.Add(Me.Label1)
        Me.gbRes.Controls.Add(Me.lHorizRes)
        Me.gbRes.Controls.Add(Me.lbResolution)
        Me.gbRes.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRes.Location = New System.Drawing.Point(8, 8)
        Me.gbRes.Name = "gbRes"
        Me.gbRes.Size = New System.Drawing.Size(136, 56)
        Me.gbRes.TabIndex = 14
        Me.gbRes.TabStop = False
        Me.gbRes.Text = "Resolution:"
        '
        'lVertRes
        '
        Me.lVertRes.BackColor = System.Drawing.Color.Transparent
        Me.lVertRes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lVertRes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lVertRes.Location = New System.Drawing.Point(72, 32)
        Me.lVertRes.Name = "lVertRes"
        Me.lVertRes.Size = New System.Drawing.Size(56, 16)
        Me.lVertRes.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Vertical:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lHorizRes
        '
        Me.lHorizRes.BackColor = System.Drawing.Color.Transparent
        Me.lHorizRes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lHorizRes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lHorizRes.Location = New System.Drawing.Point(72, 16)
        Me.lHorizRes.Name = "lHorizRes"
        Me.lHorizRes.Size = New System.Drawing.Size(56, 16)
        Me.lHorizRes.TabIndex = 13
        Me.lHorizRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbResolution
        '
        Me.lbResolution.BackColor = System.Drawing.Color.Transparent
        Me.lbResolution.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbResolution.Location = New System.Drawing.Point(8, 16)
        Me.lbResolution.Name = "lbResolution"
        Me.lbResolution.Size = New System.Drawing.Size(64, 16)
        Me.lbResolution.TabIndex = 12
        Me.lbResolution.Text = "Horizontal:"
        Me.lbResolution.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(488, 433)
        Me.Controls.Add(Me.PD)
        Me.Controls.Add(Me.SB)
        Me.Controls.Add(Me.PB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MM
        Me.Name = "PP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PixelPerfect 2004"
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PD.ResumeLayout(False)
        Me.gbInfo.ResumeLayout(False)
        Me.gbPhy.ResumeLayout(False)
        Me.gbRes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
