<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code"
	
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>  _
	Private Sub InitializeComponent()
		Me.mainMenu1 = New System.Windows.Forms.MainMenu
		Me.MenuItem1 = New System.Windows.Forms.MenuItem
		Me.MenuItem2 = New System.Windows.Forms.MenuItem
		Me.MenuItem3 = New System.Windows.Forms.MenuItem
		Me.MenuItem4 = New System.Windows.Forms.MenuItem
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.SuspendLayout
		'
		'mainMenu1
		'
		Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
		Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
		'
		'MenuItem1
		'
		Me.MenuItem1.Text = "Moar Plz !"
		'
		'MenuItem2
		'
		Me.MenuItem2.MenuItems.Add(Me.MenuItem3)
		Me.MenuItem2.MenuItems.Add(Me.MenuItem4)
		Me.MenuItem2.Text = "Menu"
		'
		'MenuItem3
		'
		Me.MenuItem3.Text = "About"
		'
		'MenuItem4
		'
		Me.MenuItem4.Text = "Quit"
		'
		'PictureBox1
		'
		Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(240, 268)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.AutoScroll = true
		Me.ClientSize = New System.Drawing.Size(240, 268)
		Me.Controls.Add(Me.PictureBox1)
		Me.KeyPreview = true
		Me.Menu = Me.mainMenu1
		Me.MinimizeBox = false
		Me.Name = "Form1"
		Me.Text = "LOL Cats !"
		Me.ResumeLayout(false)
	End Sub
	Private mainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

#End Region
End Class
