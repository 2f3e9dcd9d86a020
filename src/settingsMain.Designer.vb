<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settingsMain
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
    Friend WithEvents btnClose As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(settingsMain))
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpLang = New System.Windows.Forms.GroupBox
        Me.lblLang = New System.Windows.Forms.Label
        Me.cmbLang = New System.Windows.Forms.ComboBox
        Me.grpLang.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = Nothing
        Me.btnClose.AccessibleName = Nothing
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.BackgroundImage = Nothing
        Me.btnClose.Font = Nothing
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = Nothing
        Me.btnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.BackgroundImage = Nothing
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = Nothing
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpLang
        '
        Me.grpLang.AccessibleDescription = Nothing
        Me.grpLang.AccessibleName = Nothing
        resources.ApplyResources(Me.grpLang, "grpLang")
        Me.grpLang.BackgroundImage = Nothing
        Me.grpLang.Controls.Add(Me.lblLang)
        Me.grpLang.Controls.Add(Me.cmbLang)
        Me.grpLang.Font = Nothing
        Me.grpLang.Name = "grpLang"
        Me.grpLang.TabStop = False
        '
        'lblLang
        '
        Me.lblLang.AccessibleDescription = Nothing
        Me.lblLang.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLang, "lblLang")
        Me.lblLang.Font = Nothing
        Me.lblLang.Name = "lblLang"
        '
        'cmbLang
        '
        Me.cmbLang.AccessibleDescription = Nothing
        Me.cmbLang.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbLang, "cmbLang")
        Me.cmbLang.BackgroundImage = Nothing
        Me.cmbLang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLang.Font = Nothing
        Me.cmbLang.FormattingEnabled = True
        Me.cmbLang.Items.AddRange(New Object() {resources.GetString("cmbLang.Items"), resources.GetString("cmbLang.Items1")})
        Me.cmbLang.Name = "cmbLang"
        '
        'settingsMain
        '
        Me.AcceptButton = Me.btnClose
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.grpLang)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnClose)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settingsMain"
        Me.grpLang.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpLang As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLang As System.Windows.Forms.ComboBox
    Friend WithEvents lblLang As System.Windows.Forms.Label
End Class
