Partial Class frmOutlookFeedback
    Inherits AddinExpress.OL.ADXOlForm

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbFeedback As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbFeedback = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbFeedback
        '
        Me.lbFeedback.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbFeedback.FormattingEnabled = True
        Me.lbFeedback.HorizontalScrollbar = True
        Me.lbFeedback.Location = New System.Drawing.Point(0, 29)
        Me.lbFeedback.Name = "lbFeedback"
        Me.lbFeedback.Size = New System.Drawing.Size(238, 108)
        Me.lbFeedback.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "WebMail2Contact Status"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmOutlookFeedback
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(238, 137)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbFeedback)
        Me.Name = "frmOutlookFeedback"
        Me.Text = "frmOutlookFeedback"
        Me.ResumeLayout(False)

    End Sub

End Class
