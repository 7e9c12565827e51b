<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Close
    Inherits Telerik.WinControls.UI.RadForm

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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadButton_Close_Yes = New Telerik.WinControls.UI.RadButton()
        Me.RadButton_Close_No = New Telerik.WinControls.UI.RadButton()
        CType(Me.RadButton_Close_Yes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Close_No, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(214, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Do you really want to close the program?"
        '
        'RadButton_Close_Yes
        '
        Me.RadButton_Close_Yes.Location = New System.Drawing.Point(40, 52)
        Me.RadButton_Close_Yes.Name = "RadButton_Close_Yes"
        Me.RadButton_Close_Yes.Size = New System.Drawing.Size(80, 24)
        Me.RadButton_Close_Yes.TabIndex = 1
        Me.RadButton_Close_Yes.Text = "Yes"
        Me.RadButton_Close_Yes.ThemeName = "Breeze"
        '
        'RadButton_Close_No
        '
        Me.RadButton_Close_No.Location = New System.Drawing.Point(140, 52)
        Me.RadButton_Close_No.Name = "RadButton_Close_No"
        Me.RadButton_Close_No.Size = New System.Drawing.Size(80, 24)
        Me.RadButton_Close_No.TabIndex = 2
        Me.RadButton_Close_No.Text = "No"
        Me.RadButton_Close_No.ThemeName = "Breeze"
        '
        'Frm_Close
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 92)
        Me.Controls.Add(Me.RadButton_Close_No)
        Me.Controls.Add(Me.RadButton_Close_Yes)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Frm_Close"
        Me.RootElement.ApplyShapeToControl = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Close"
        Me.ThemeName = "Breeze"
        CType(Me.RadButton_Close_Yes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Close_No, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadButton_Close_Yes As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton_Close_No As Telerik.WinControls.UI.RadButton
End Class
