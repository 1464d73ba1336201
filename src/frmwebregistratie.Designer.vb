<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmwebregistratie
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblbedrijfsnaam = New System.Windows.Forms.Label()
        Me.lblreturncode = New System.Windows.Forms.Label()
        Me.Butsluiten = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stuur bedrijfsnaam en retourcode naar Jalvolor om een toegangscode te krijgen."
        '
        'lblbedrijfsnaam
        '
        Me.lblbedrijfsnaam.Location = New System.Drawing.Point(12, 45)
        Me.lblbedrijfsnaam.Name = "lblbedrijfsnaam"
        Me.lblbedrijfsnaam.Size = New System.Drawing.Size(400, 20)
        Me.lblbedrijfsnaam.TabIndex = 1
        '
        'lblreturncode
        '
        Me.lblreturncode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreturncode.Location = New System.Drawing.Point(12, 70)
        Me.lblreturncode.Name = "lblreturncode"
        Me.lblreturncode.Size = New System.Drawing.Size(400, 25)
        Me.lblreturncode.TabIndex = 2
        '
        'Butsluiten
        '
        Me.Butsluiten.Location = New System.Drawing.Point(337, 105)
        Me.Butsluiten.Name = "Butsluiten"
        Me.Butsluiten.Size = New System.Drawing.Size(75, 23)
        Me.Butsluiten.TabIndex = 3
        Me.Butsluiten.Text = "&Sluiten"
        Me.Butsluiten.UseVisualStyleBackColor = True
        '
        'frmwebregistratie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 140)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblbedrijfsnaam)
        Me.Controls.Add(Me.lblreturncode)
        Me.Controls.Add(Me.Butsluiten)
        Me.Name = "frmwebregistratie"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Code opvragen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblbedrijfsnaam As System.Windows.Forms.Label
    Friend WithEvents lblreturncode As System.Windows.Forms.Label
    Friend WithEvents Butsluiten As System.Windows.Forms.Button
End Class
