<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aboutLicense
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(aboutLicense))
        Me.webLicense = New System.Windows.Forms.WebBrowser
        Me.btnClose = New System.Windows.Forms.Button
        Me.chckLicense = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'webLicense
        '
        Me.webLicense.AccessibleDescription = Nothing
        Me.webLicense.AccessibleName = Nothing
        resources.ApplyResources(Me.webLicense, "webLicense")
        Me.webLicense.IsWebBrowserContextMenuEnabled = False
        Me.webLicense.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webLicense.Name = "webLicense"
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = Nothing
        Me.btnClose.AccessibleName = Nothing
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.BackgroundImage = Nothing
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = Nothing
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'chckLicense
        '
        Me.chckLicense.AccessibleDescription = Nothing
        Me.chckLicense.AccessibleName = Nothing
        resources.ApplyResources(Me.chckLicense, "chckLicense")
        Me.chckLicense.BackgroundImage = Nothing
        Me.chckLicense.Font = Nothing
        Me.chckLicense.Name = "chckLicense"
        Me.chckLicense.UseVisualStyleBackColor = True
        '
        'aboutLicense
        '
        Me.AcceptButton = Me.btnClose
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.ControlBox = False
        Me.Controls.Add(Me.chckLicense)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.webLicense)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "aboutLicense"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents webLicense As System.Windows.Forms.WebBrowser
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chckLicense As System.Windows.Forms.CheckBox
End Class
