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
        Me.txtItemNo = New C1.Win.C1Input.C1TextBox()
        CType(Me.txtItemNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtItemNo
        '
        Me.txtItemNo.Location = New System.Drawing.Point(52, 121)
        Me.txtItemNo.MaxLength = 150
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.NumericInputKeys = C1.Win.C1Input.NumericInputKeyFlags.None
        Me.txtItemNo.Size = New System.Drawing.Size(181, 18)
        Me.txtItemNo.TabIndex = 183
        Me.txtItemNo.Tag = Nothing
        Me.txtItemNo.TextDetached = True
        Me.txtItemNo.VisualStyle = C1.Win.C1Input.VisualStyle.Office2007Blue
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.txtItemNo)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.txtItemNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtItemNo As C1.Win.C1Input.C1TextBox
End Class
