<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aboutAuthor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(aboutAuthor))
        Me.btnClose = New System.Windows.Forms.Button
        Me.picAuthor = New System.Windows.Forms.PictureBox
        Me.lblName2 = New System.Windows.Forms.Label
        Me.lblNameInfo = New System.Windows.Forms.Label
        Me.lblWordName = New System.Windows.Forms.Label
        CType(Me.picAuthor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'picAuthor
        '
        resources.ApplyResources(Me.picAuthor, "picAuthor")
        Me.picAuthor.Name = "picAuthor"
        Me.picAuthor.TabStop = False
        '
        'lblName2
        '
        resources.ApplyResources(Me.lblName2, "lblName2")
        Me.lblName2.Name = "lblName2"
        '
        'lblNameInfo
        '
        resources.ApplyResources(Me.lblNameInfo, "lblNameInfo")
        Me.lblNameInfo.Name = "lblNameInfo"
        '
        'lblWordName
        '
        resources.ApplyResources(Me.lblWordName, "lblWordName")
        Me.lblWordName.Name = "lblWordName"
        '
        'aboutAuthor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.lblWordName)
        Me.Controls.Add(Me.lblNameInfo)
        Me.Controls.Add(Me.lblName2)
        Me.Controls.Add(Me.picAuthor)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "aboutAuthor"
        CType(Me.picAuthor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents picAuthor As System.Windows.Forms.PictureBox
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents lblNameInfo As System.Windows.Forms.Label
    Friend WithEvents lblWordName As System.Windows.Forms.Label
End Class
