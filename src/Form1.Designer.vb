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
        Me.DayViewButton = New System.Windows.Forms.Button
        Me.ListViewButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'DayViewButton
        '
        Me.DayViewButton.Location = New System.Drawing.Point(12, 12)
        Me.DayViewButton.Name = "DayViewButton"
        Me.DayViewButton.Size = New System.Drawing.Size(120, 23)
        Me.DayViewButton.TabIndex = 0
        Me.DayViewButton.Text = "Day View"
        '
        'ListViewButton
        '
        Me.ListViewButton.Location = New System.Drawing.Point(138, 12)
        Me.ListViewButton.Name = "ListViewButton"
        Me.ListViewButton.Size = New System.Drawing.Size(120, 23)
        Me.ListViewButton.TabIndex = 1
        Me.ListViewButton.Text = "List View"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 47)
        Me.Controls.Add(Me.ListViewButton)
        Me.Controls.Add(Me.DayViewButton)
        Me.Name = "Form1"
        Me.Text = "Bird Tick List"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DayViewButton As System.Windows.Forms.Button
    Friend WithEvents ListViewButton As System.Windows.Forms.Button
End Class
