<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class agb
    Inherits System.Windows.Forms.Form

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
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agb))
        Me.tbagb = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        'tbagb
        Me.tbagb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbagb.Location = New System.Drawing.Point(12, 12)
        Me.tbagb.Multiline = True
        Me.tbagb.Name = "tbagb"
        Me.tbagb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbagb.Size = New System.Drawing.Size(507, 523)
        Me.tbagb.TabIndex = 0
        'Button1
        Me.Button1.Location = New System.Drawing.Point(393, 541)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 34)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "speichern"
        Me.Button1.UseVisualStyleBackColor = True
        'agb
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 587)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tbagb)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "agb"
        Me.Text = "AGB's für Reparaturaufträge"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbagb As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
