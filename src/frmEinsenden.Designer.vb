<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEinsenden
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtTasten = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFunktion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtProgramm = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtAbsender = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(6, 6)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(291, 45)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Senden Sie uns fehlende Shortcuts hier einfach zu. Wir werden diese dann einfügen."
        Me.LabelX1.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX1.WordWrap = True
        '
        'txtTasten
        '
        Me.txtTasten.Location = New System.Drawing.Point(6, 57)
        Me.txtTasten.Name = "txtTasten"
        Me.txtTasten.Size = New System.Drawing.Size(291, 22)
        Me.txtTasten.TabIndex = 1
        Me.txtTasten.WatermarkText = "Tasten, z.B. Strg + Umschalt + T"
        '
        'txtFunktion
        '
        Me.txtFunktion.Location = New System.Drawing.Point(6, 85)
        Me.txtFunktion.Name = "txtFunktion"
        Me.txtFunktion.Size = New System.Drawing.Size(291, 80)
        Me.txtFunktion.TabIndex = 2
        Me.txtFunktion.Multiline = True
        Me.txtFunktion.WatermarkText = "Was bewirkt der Shortcut?"
        '
        'txtProgramm
        '
        Me.txtProgramm.Location = New System.Drawing.Point(6, 171)
        Me.txtProgramm.Name = "txtProgramm"
        Me.txtProgramm.Size = New System.Drawing.Size(291, 22)
        Me.txtProgramm.TabIndex = 3
        Me.txtProgramm.WatermarkText = "In welchem Programm?"
        '
        'txtAbsender
        '
        Me.txtAbsender.Location = New System.Drawing.Point(6, 199)
        Me.txtAbsender.Name = "txtAbsender"
        Me.txtAbsender.Size = New System.Drawing.Size(291, 22)
        Me.txtAbsender.TabIndex = 4
        Me.txtAbsender.WatermarkText = "Ihre E-Mail, wenn Antwort gewünscht..."
        '
        'ButtonX2
        '
        Me.ButtonX2.Location = New System.Drawing.Point(6, 282)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(120, 39)
        Me.ButtonX2.TabIndex = 5
        Me.ButtonX2.Text = "Sch&ließen"
        '
        'ButtonX1
        '
        Me.ButtonX1.Location = New System.Drawing.Point(177, 282)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(120, 39)
        Me.ButtonX1.TabIndex = 6
        Me.ButtonX1.Text = "&Senden"
        '
        'frmEinsenden
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 330)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.txtAbsender)
        Me.Controls.Add(Me.txtProgramm)
        Me.Controls.Add(Me.txtFunktion)
        Me.Controls.Add(Me.txtTasten)
        Me.Controls.Add(Me.LabelX1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEinsenden"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shortcut einsenden"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtTasten As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtFunktion As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtProgramm As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtAbsender As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
End Class
