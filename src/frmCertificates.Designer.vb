<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCertificates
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRequestedBy = New System.Windows.Forms.TextBox()
        Me.txtPurpose = New System.Windows.Forms.TextBox()
        Me.btnConstruction = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Requested By :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Purpose :"
        '
        'txtRequestedBy
        '
        Me.txtRequestedBy.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRequestedBy.Location = New System.Drawing.Point(130, 20)
        Me.txtRequestedBy.Name = "txtRequestedBy"
        Me.txtRequestedBy.Size = New System.Drawing.Size(300, 20)
        Me.txtRequestedBy.TabIndex = 0
        '
        'txtPurpose
        '
        Me.txtPurpose.Location = New System.Drawing.Point(130, 55)
        Me.txtPurpose.Name = "txtPurpose"
        Me.txtPurpose.Size = New System.Drawing.Size(300, 20)
        Me.txtPurpose.TabIndex = 1
        '
        'btnConstruction
        '
        Me.btnConstruction.Location = New System.Drawing.Point(130, 90)
        Me.btnConstruction.Name = "btnConstruction"
        Me.btnConstruction.Size = New System.Drawing.Size(300, 30)
        Me.btnConstruction.TabIndex = 2
        Me.btnConstruction.Text = "CONSTRUCTION CLEARANCE"
        Me.btnConstruction.UseVisualStyleBackColor = True
        '
        'frmCertificates
        '
        Me.ClientSize = New System.Drawing.Size(460, 140)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtRequestedBy)
        Me.Controls.Add(Me.txtPurpose)
        Me.Controls.Add(Me.btnConstruction)
        Me.Name = "frmCertificates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certificates"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRequestedBy As System.Windows.Forms.TextBox
    Friend WithEvents txtPurpose As System.Windows.Forms.TextBox
    Friend WithEvents btnConstruction As System.Windows.Forms.Button
End Class
