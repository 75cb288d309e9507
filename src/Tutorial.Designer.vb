<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tutorial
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tutorial))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"", "", "1. Find the IP of your xbox. You can do this by going to your dashboard and clicking on system configuration and then", "clicking on system settings. Then, your IP will be the one on the top in blue.", "", "2. Now, open smartftp and click on File > New Remote Browser.", "", "3. A window will pop-up. Fill it out like this : (Refer To Picture #1.)", "", "4. Now, once you have it filled out correctly, click ok. (Refer To Picture #2.)", "", "5. Put your halo2 disk into your xbox. (And make sure Auto Start Disk is turned off)", "", "6. Now, back to SmartFTP - you will see lots of folders. First, I will need you to double", "click on ""D"". (Refer To Picture #3.)", "", "7. Minimize SmartFTP and then create a folder on your desktop and name it Halo2.", "", "8. Go back into SmartFTP and on the right window pane , find the folder you just", "created and double click on it.", "", "9. Now, on the left window pane, you should see 3 folders and 1 File. The are", "Bink, Maps, and Media, and default.xbe. (There may be more .xbe's but ignore them)", " (Refer To Picture #4.)", "", "10. Highlight all of them and click-and-drag them over to the right window pane into the ", "halo 2 folder you just created.  ", "", "11. Once this is completed (should take ~30mins) - take halo 2 out of your xbox.", "", "12. Back to SmartFTP, on the left window pane, go back and go to the ""E"" folder.", "", "13. Double-Click on the ""Games"" folder.", "", "14. Create a new folder named ""Halo 2"".", "", "15. Create 3 new folders. Name them Bink, Maps, and Media respectively. Then, put the defa" & _
                "ult .xbe in the same place.  (Refer To Picture #5.)", "", "16. Inside Bink put the intro_60.bik.  (Refer To Picture #6.)", "", "17. Inside Maps put Fonts, Mainmenu.map, Shared.map, and All of the Multiplayer maps. (Ref" & _
                "er To Picture #7.)", "", "18. Inside Media put all of the files that are in the media folder. (Refer To Picture #8.)", "", "19. Now Halo 2 is on your Hardrive! (Refer To Picture #9)"})
        Me.ListBox1.Location = New System.Drawing.Point(-1, -1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(787, 550)
        Me.ListBox1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripButton1.Text = "Images"
        '
        'Tutorial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 548)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "Tutorial"
        Me.Text = "Tutorial"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
