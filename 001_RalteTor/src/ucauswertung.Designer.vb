<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucauswertung
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um Komponenten zu bereinigen.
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
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnauswertung = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label77.Location = New System.Drawing.Point(39, 9)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(183, 25)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "Finanzauswertung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Umsatz je Kunde und Zeitraum als Diagramm, mit Gesamtumsatz."
        '
        'btnauswertung
        '
        Me.btnauswertung.Location = New System.Drawing.Point(44, 90)
        Me.btnauswertung.UseVisualStyleBackColor = True
        Me.btnauswertung.Name = "btnauswertung"
        Me.btnauswertung.Size = New System.Drawing.Size(180, 23)
        Me.btnauswertung.TabIndex = 3
        Me.btnauswertung.Text = "Umsatzauswertung öffnen"
        '
        'ucauswertung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnauswertung)
        Me.Name = "ucauswertung"
        Me.Size = New System.Drawing.Size(1024, 710)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnauswertung As System.Windows.Forms.Button
End Class
