Partial Class frmInfo
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents picGenerize As System.Windows.Forms.PictureBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.picGenerize = New System.Windows.Forms.PictureBox
        Me.lblInfo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'picGenerize
        '
        Me.picGenerize.Image = Global.Generize.My.Resources.Resources.Generize
        Me.picGenerize.Location = New System.Drawing.Point(8, 8)
        Me.picGenerize.Name = "picGenerize"
        Me.picGenerize.Size = New System.Drawing.Size(64, 64)
        Me.picGenerize.TabIndex = 0
        Me.picGenerize.TabStop = False
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(80, 8)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(216, 64)
        Me.lblInfo.TabIndex = 1
        Me.lblInfo.Text = "Calmeno Generize 1.0.0.1" & vbCrLf & vbCrLf & "Made by Softhouse" & vbCrLf & "softhouse.example"
        '
        'frmInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(304, 80)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.picGenerize)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmInfo"
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
