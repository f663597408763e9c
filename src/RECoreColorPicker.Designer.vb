<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RECoreColorPicker
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RECoreColorPicker))
        Me.cmbColor = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'cmbColor
        '
        resources.ApplyResources(Me.cmbColor, "cmbColor")
        Me.cmbColor.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbColor.FormattingEnabled = True
        Me.cmbColor.Name = "cmbColor"
        '
        'cbo_ColorPicker
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmbColor)
        Me.MinimumSize = New System.Drawing.Size(0, 21)
        Me.Name = "cbo_ColorPicker"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbColor As System.Windows.Forms.ComboBox

#End Region

End Class
