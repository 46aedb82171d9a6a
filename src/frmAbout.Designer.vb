<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
    Private mnuMain As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.mnuMain = New System.Windows.Forms.MainMenu
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblAuthor = New System.Windows.Forms.Label
        Me.lblAppname2 = New System.Windows.Forms.Label
        Me.lblAppPPC = New System.Windows.Forms.Label
        Me.lblAppName1 = New System.Windows.Forms.Label
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.Add(Me.mnuClose)
        '
        'mnuClose
        '
        Me.mnuClose.Text = "Close"
        '
        'lblEmail
        '
        Me.lblEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEmail.Location = New System.Drawing.Point(3, 159)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(234, 20)
        Me.lblEmail.Text = "author@mail.example"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAuthor
        '
        Me.lblAuthor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAuthor.Location = New System.Drawing.Point(3, 139)
        Me.lblAuthor.Name = "lblAuthor"
        Me.lblAuthor.Size = New System.Drawing.Size(234, 20)
        Me.lblAuthor.Text = "by J. Doe"
        Me.lblAuthor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAppname2
        '
        Me.lblAppname2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAppname2.Location = New System.Drawing.Point(3, 105)
        Me.lblAppname2.Name = "lblAppname2"
        Me.lblAppname2.Size = New System.Drawing.Size(234, 20)
        Me.lblAppname2.Text = "For Windows Mobile 5 or higher"
        Me.lblAppname2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAppPPC
        '
        Me.lblAppPPC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAppPPC.Location = New System.Drawing.Point(59, 59)
        Me.lblAppPPC.Name = "lblAppPPC"
        Me.lblAppPPC.Size = New System.Drawing.Size(178, 20)
        Me.lblAppPPC.Text = "For PocketPC"
        Me.lblAppPPC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAppName1
        '
        Me.lblAppName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAppName1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAppName1.Location = New System.Drawing.Point(59, 39)
        Me.lblAppName1.Name = "lblAppName1"
        Me.lblAppName1.Size = New System.Drawing.Size(178, 20)
        Me.lblAppName1.Text = "PocketScreen 1.3"
        Me.lblAppName1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(21, 39)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(32, 32)
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.lblAuthor)
        Me.Controls.Add(Me.lblAppname2)
        Me.Controls.Add(Me.lblAppPPC)
        Me.Controls.Add(Me.lblAppName1)
        Me.Controls.Add(Me.picLogo)
        Me.Menu = Me.mnuMain
        Me.Name = "frmAbout"
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblAuthor As System.Windows.Forms.Label
    Friend WithEvents lblAppname2 As System.Windows.Forms.Label
    Friend WithEvents lblAppPPC As System.Windows.Forms.Label
    Friend WithEvents lblAppName1 As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
End Class
