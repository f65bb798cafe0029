Partial Public Class useagree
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
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(useagree))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Items.AddRange(New Object() {"PLEASE READ THIS END USER LISCENSE AGREEMENT AND DISCLAIMER OF LIABILITY CAREFULLY BEFORE" & _
        " INSTALLING THE START BUTTON SHORTCUTS. IF YOU DO NOT AGREE WITH THIS END USER LI" & _
        "SCENSE AGREEMENT OR DISCLAIMER OF LIABILITY, THEN DO NOT USE OR COMPLETE THE INST" & _
        "ALLATION OF THE START BUTTON SHORTCUTS.", "END USER LISCENSE AGREEMENT", "TERMS AND CONDITIONS", "The parties, intending to be legally bound, agree as follows:", "1.0. TERMS AND CONDITIONS OF USE OF THE SOFTWARE PRODUCT (START BUTTON SHORTCUT" & _
        "S)", "1.1. This End User License Agreement for the Software Product (Start Button Shortcuts)" & _
        " is a legal agreement between you and. By installing and using this Software Prod" & _
        "uct (Start Button Shortcuts), you agree that you have read, understand, and accep" & _
        "t the terms and conditions set forth in this End User License Agreement and agree" & _
        " to be bound by the terms thereof as set forth herein.", "1.2. This End User License Agreement gives you a limited license to use the Softwar" & _
        "e Product (Start Button Shortcuts). ElveNex® retains all right, title, and intere" & _
        "st, including all copyright, trademark, trade secret, and intellectual property r" & _
        "ights, in and to the Software Product (Start Button Shortcuts) as an independent " & _
        "work and as an underlying work serving as a basis for any application you may dev" & _
        "elop, and all copies thereof. All rights not specifically granted and set out in " & _
        "this End User License Agreement, including but not limited to any and all Federal " & _
        "and International copyrights, are reserved by ElveNex®.", "1.3. The Software Product (Start Button Shortcuts) can be installed on one compute" & _
        "r.", "1.4. You may install the Software Product (Start Button Shortcuts) on a laptop if s" & _
        "uch laptop is used exclusively by the same developer. The second copy is not to b" & _
        "e used at the same time as the copy of the Software Product (Start Button Shortcu" & _
        "ts) on the primary computer.", "1.5. The Software Product (Start Button Shortcuts) cannot be installed, shared, o" & _
        "r used concurrently on different computers.", "1.6. You are not allowed to electronically transfer, make, or distribute copies of " & _
        "the Software Product (Start Button Shortcuts).", "1.7. Installation on a network server is strictly prohibited under the terms and cond" & _
        "itions of this End User License Agreement. You will need to purchase additional l" & _
        "icenses for each computer to which the Software Product (Start Button Shortcuts) " & _
        "will be distributed.", "1.8. You are required to purchase additional licenses for each computer for which " & _
        "the Software Product (Start Button Shortcuts) will be used.", "1.9. The limited license to use the Software Product (Start Button Shortcuts) for " & _
        "which you are being granted under the terms and conditions of this End User Licens" & _
        "e Agreement are non-transferable and are to be used only within your company.", "1.10. The reselling by you or anyone within your company of the limited license to u" & _
        "se the Software Product (Start Button Shortcuts) for which you are being granted " & _
        "under the terms and conditions of this End User License Agreement is strictly pro" & _
        "hibited.", "1.11. End users of your application are strictly prohibited from redistributing th" & _
        "e Software Product (Start Button Shortcuts).", "1.12. You hereby agree not to modify, translate, reverse engineer, decompile, or dis" & _
        "assemble the Software Product (Start Button Shortcuts) or any part thereof or oth" & _
        "erwise attempt to derive source code or create derivative works therefrom.", "1.13. ElveNex® makes no warranty, either express or implied, that:", "1.13.1. The Software Product (Start Button Shortcuts) will meet your specific requi" & _
        "rements. You hereby agree you have read and understand the Software Product (Star" & _
        "t Button Shortcuts) features and capabilities. Products cannot be exchanged, retu" & _
        "rned, or refunded in any manner. ", "1.13.2. The Software Product (Start Button Shortcuts) is bug free, error free, or r" & _
        "esults obtained from the use of the Software Product (Start Button Shortcuts) wil" & _
        "l be effective, accurate, or reliable for your particular use. Bugs should be rep" & _
        "orted to ElveNex® and if and when possible will be remedied by ElveNex®. ClemCo" & _
        "de® reserves the right to distribute product updates.", "1.14. It is possible that documentation could include technical or other mistakes, i" & _
        "naccuracies, or typographical errors. ElveNex® may make changes to the documenta" & _
        "tion.", "1.15. ElveNex® assumes no liability for errors or omissions in the Software Prod" & _
        "uct (Start Button Shortcuts), documentation, Forum Boards, Blog, or any other inf" & _
        "ormation available from this Web Site (elvenex.com). ", "1.16. No advice or information, express or implied obtained from the Forum Boards" & _
        " or Web Site of ElveNex® (elvenex.com) shall create any warranty, express or im" & _
        "plied, for the Software Product (Start Button Shortcuts). ", "2.0. ENTIRE AGREEMENT", "2.1. This End User License Agreement contains the entire agreement among the par" & _
        "ties concerning its subject matter, and it replaces all other agreements among the" & _
        "m, whether written or oral, concerning this subject matter. Any representation, p" & _
        "romise, or condition in connection with any item contained in this End User Licen" & _
        "se Agreement which is not incorporated in this End User License Agreement shall n" & _
        "ot be binding upon ElveNex®. No modification, renewal, or extension of this End " & _
        "User License Agreement shall be binding upon ElveNex® unless made in writing and" & _
        " signed by the manager of ElveNex®.", "3.0. GOVERNING LAW", "3.1. This End User License Agreement shall be governed by and construed in compl" & _
        "iance with the domestic laws of the State of North Carolina without giving effect" & _
        " to any choice-of-law or conflict-of-law provision or rule (whether of the State " & _
        "of North Carolina or of any other jurisdiction) that would cause the application " & _
        "of the laws of any jurisdiction except the State of North Carolina. Any applicati" & _
        "on of any applicable Federal law shall be done in such a way as to give full weig" & _
        "ht to the law of the State of North Carolina to the fullest extent possible. The " & _
        "forum for the resolution of any dispute arising from this End User License Agreem" & _
        "ent shall be the courts of North Carolina.", "4.0. INDEMINIFICATION", "4.1. You agree to indemnify ElveNex® for any and all losses, including but n" & _
        "ot limited to lost profits or attorney fees, ElveNex® may suffer due to any purp" & _
        "oseful conduct on your part in material breach of any of the terms and conditions " & _
        "set out in this End User License Agreement that causes a loss or legal problem fo" & _
        "r ElveNex® or due to any conduct on your part that you should have known would b" & _
        "e in material breach of any of the terms and conditions set out in this End User " & _
        "License Agreement that causes a loss or legal problem for ElveNex®.", "5.0. SIGNATURES AND DATES", "5.1. In witness of their acceptance of the above terms and conditions of this En" & _
        "d User License Agreement, the parties, by themselves or by their duly authorized " & _
        "representatives, have AGREED TO BE BOUND by all of the terms and conditions of th" & _
        "is END USER LICENSE AGREEMENT by pressing the ""I ACCEPT"" BUTTON at the bottom of " & _
        "this End User License Agreement. No further signature is required in order to be " & _
        "bound by all the terms and conditions of this End User License Agreement.", "DISCLAIMER OF LIABILITY", "The Software Products (Start Button Shortcuts) purchased, downloaded, installe" & _
        "d and used from ElveNex® Web Site (ELVENEX.COM) is provided, ""As Is"", ""As Avai" & _
        "lable"", and all warranties, express or implied, are disclaimed, including but not" & _
        " limited to the disclaimer of any implied warranties of fitness for a particular " & _
        "purpose. The information herein may contain bugs, errors, problems, or other limi" & _
        "tations. ElveNex® assumes no liability for any errors and omissions on this Web " & _
        "Site (ELVENEX.COM) or within the Software Products (Start Button Shortcutss).", "In no event shall ElveNex® be liable to you or any third parties for any ind" & _
        "irect, special, incidental, punitive, cover, or consequential damages, including " & _
        "but not limited to, damages for loss of business, loss of business profits, busin" & _
        "ess interruption, or loss of business information, arising out of use or inabilit" & _
        "y to use the Software Products (Start Button Shortcutss) and based on any theory " & _
        "of liability including but not limited to breach of warranty.", "You expressly acknowledge and agree that use of the Software Products (Start But" & _
        "ton Shortcutss) is at your own risk and with agreement that you are solely respon" & _
        "sible for any damage to your computer system or loss of data. No advice or inform" & _
        "ation received or obtained from this Web Site (ELVENEX.COM), documentation, Foru" & _
        "m Boards, or Blog shall create any warranty for the Software Products (Start Butt" & _
        "on Shortcutss).", "This Disclaimer of Liability shall be governed by and construed in compliance with" & _
        " the domestic laws of the State of North Carolina without giving effect to any cho" & _
        "ice-of-law or conflict-of-law provision or rule (whether of the State of North Ca" & _
        "rolina or of any other jurisdiction) that would cause the application of the laws" & _
        " of any jurisdiction except the State of North Carolina. Any application of any a" & _
        "pplicable Federal law shall be done in such a way as to give full weight to the l" & _
        "aw of the State of North Carolina to the fullest extent possible. The forum for t" & _
        "he resolution of any dispute arising from this Disclaimer of Liability shall be t" & _
        "he courts of North Carolina.", "In witness of their acceptance of the above terms and conditions of this Disc" & _
        "laimer of Liability, the parties, by themselves or by their duly authorized repre" & _
        "sentatives, have AGREED TO BE BOUND by all of the terms and conditions of this DI" & _
        "SCLAIMER OF LIABILITY by pressing the ""I ACCEPT"" BUTTON at the bottom of this Dis" & _
        "claimer of Liability. No further signature is required in order to be bound by all" & _
        " of the terms and conditions of this Disclaimer of Liability.", ""})
        Me.ListBox1.Location = New System.Drawing.Point(16, 80)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(768, 420)
        Me.ListBox1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(320, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(208, 64)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(344, 504)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 50)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(8, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(152, 40)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Back to Regestration"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(616, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(168, 56)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'useagree
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "useagree"
        Me.Text = "Start Button Shortcuts  - User Agreement"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
