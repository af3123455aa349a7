<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    Button1 = New Button()
    Button2 = New Button()
    Button3 = New Button()
    Button4 = New Button()
    Button5 = New Button()
    TrackBar1 = New TrackBar()
    Label1 = New Label()
    PictureBox1 = New PictureBox()
    Panel1 = New Panel()
    AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
    Label2 = New Label()
    CType(TrackBar1, ComponentModel.ISupportInitialize).BeginInit()
    CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
    Panel1.SuspendLayout()
    CType(AxWindowsMediaPlayer2, ComponentModel.ISupportInitialize).BeginInit()
    SuspendLayout()
    ' 
    ' Button1
    ' 
    Button1.Image = CType(resources.GetObject("Button1.Image"), Image)
    Button1.Location = New Point(5, 7)
    Button1.Name = "Button1"
    Button1.Size = New Size(81, 62)
    Button1.TabIndex = 1
    Button1.UseVisualStyleBackColor = True
    ' 
    ' Button2
    ' 
    Button2.Image = CType(resources.GetObject("Button2.Image"), Image)
    Button2.Location = New Point(179, 7)
    Button2.Name = "Button2"
    Button2.Size = New Size(81, 62)
    Button2.TabIndex = 2
    Button2.UseVisualStyleBackColor = True
    ' 
    ' Button3
    ' 
    Button3.Font = New Font("Segoe UI", 15.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
    Button3.Location = New Point(266, 7)
    Button3.Name = "Button3"
    Button3.Size = New Size(81, 62)
    Button3.TabIndex = 3
    Button3.Text = "MUTE"
    Button3.UseVisualStyleBackColor = True
    ' 
    ' Button4
    ' 
    Button4.Image = CType(resources.GetObject("Button4.Image"), Image)
    Button4.Location = New Point(92, 7)
    Button4.Name = "Button4"
    Button4.Size = New Size(81, 62)
    Button4.TabIndex = 4
    Button4.UseVisualStyleBackColor = True
    ' 
    ' Button5
    ' 
    Button5.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
    Button5.Location = New Point(266, 7)
    Button5.Name = "Button5"
    Button5.Size = New Size(81, 62)
    Button5.TabIndex = 5
    Button5.Text = "UN- MUTE"
    Button5.UseVisualStyleBackColor = True
    Button5.Visible = False
    ' 
    ' TrackBar1
    ' 
    TrackBar1.BackColor = Color.DimGray
    TrackBar1.Location = New Point(5, 75)
    TrackBar1.Maximum = 100
    TrackBar1.Name = "TrackBar1"
    TrackBar1.Size = New Size(342, 45)
    TrackBar1.TabIndex = 6
    TrackBar1.TickFrequency = 10
    ' 
    ' Label1
    ' 
    Label1.AutoSize = True
    Label1.BackColor = Color.DimGray
    Label1.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
    Label1.ForeColor = SystemColors.ControlLightLight
    Label1.Location = New Point(110, 110)
    Label1.Name = "Label1"
    Label1.Size = New Size(69, 21)
    Label1.TabIndex = 7
    Label1.Text = "Volume"
    ' 
    ' PictureBox1
    ' 
    PictureBox1.BackColor = Color.Black
    PictureBox1.BackgroundImageLayout = ImageLayout.None
    PictureBox1.Cursor = Cursors.Hand
    PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Image)
    PictureBox1.Location = New Point(8, 12)
    PictureBox1.Name = "PictureBox1"
    PictureBox1.Size = New Size(351, 131)
    PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
    PictureBox1.TabIndex = 8
    PictureBox1.TabStop = False
    ' 
    ' Panel1
    ' 
    Panel1.BackColor = Color.DimGray
    Panel1.Controls.Add(AxWindowsMediaPlayer2)
    Panel1.Controls.Add(Label1)
    Panel1.Controls.Add(TrackBar1)
    Panel1.Controls.Add(Button5)
    Panel1.Controls.Add(Button4)
    Panel1.Controls.Add(Button3)
    Panel1.Controls.Add(Button2)
    Panel1.Controls.Add(Button1)
    Panel1.Location = New Point(8, 149)
    Panel1.Name = "Panel1"
    Panel1.Size = New Size(351, 139)
    Panel1.TabIndex = 15
    ' 
    ' AxWindowsMediaPlayer2
    ' 
    AxWindowsMediaPlayer2.Enabled = True
    AxWindowsMediaPlayer2.Location = New Point(266, 110)
    AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
    AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), AxHost.State)
    AxWindowsMediaPlayer2.Size = New Size(75, 23)
    AxWindowsMediaPlayer2.TabIndex = 8
    AxWindowsMediaPlayer2.Visible = False
    ' 
    ' Label2
    ' 
    Label2.AutoSize = True
    Label2.BackColor = Color.Black
    Label2.ForeColor = SystemColors.ControlLightLight
    Label2.Location = New Point(118, 117)
    Label2.Name = "Label2"
    Label2.Size = New Size(120, 15)
    Label2.TabIndex = 16
    Label2.Text = "Click to open website"
    ' 
    ' Form1
    ' 
    AutoScaleDimensions = New SizeF(7F, 15F)
    AutoScaleMode = AutoScaleMode.Font
    ClientSize = New Size(369, 298)
    Controls.Add(Label2)
    Controls.Add(Panel1)
    Controls.Add(PictureBox1)
    Icon = CType(resources.GetObject("$this.Icon"), Icon)
    MaximizeBox = False
    MaximumSize = New Size(385, 337)
    Name = "Form1"
    Text = "DaltaVan Stream Player"
    CType(TrackBar1, ComponentModel.ISupportInitialize).EndInit()
    CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
    Panel1.ResumeLayout(False)
    Panel1.PerformLayout()
    CType(AxWindowsMediaPlayer2, ComponentModel.ISupportInitialize).EndInit()
    ResumeLayout(False)
    PerformLayout()
  End Sub

  Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
  Friend WithEvents Button1 As Button
  Friend WithEvents Button2 As Button
  Friend WithEvents Button3 As Button
  Friend WithEvents Button4 As Button
  Friend WithEvents Button5 As Button
  Friend WithEvents TrackBar1 As TrackBar
  Friend WithEvents Label1 As Label
  Friend WithEvents PictureBox1 As PictureBox
  Friend WithEvents Panel1 As Panel
  Friend WithEvents Label2 As Label
  Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer

End Class
