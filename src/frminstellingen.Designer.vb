<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frminstellingen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frminstellingen))
        Me.Butscanprogrammainstalleren = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtcompoort = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Butannuleren = New System.Windows.Forms.Button()
        Me.Butok = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.chkrijnummerweergeven = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkplukscandatfileeerstwissen = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkbegintijdgebruikenvoorkgberekening = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtbegintijdgroep = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Butscanprogrammainstalleren
        '
        Me.Butscanprogrammainstalleren.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Butscanprogrammainstalleren.Image = My.Resources.Resourceplukscan.progdownloadapparaat
        Me.Butscanprogrammainstalleren.Location = New System.Drawing.Point(464, 12)
        Me.Butscanprogrammainstalleren.Name = "Butscanprogrammainstalleren"
        Me.Butscanprogrammainstalleren.Size = New System.Drawing.Size(168, 81)
        Me.Butscanprogrammainstalleren.TabIndex = 0
        Me.Butscanprogrammainstalleren.Text = "&Scan programma installeren op apparaat"
        Me.Butscanprogrammainstalleren.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butscanprogrammainstalleren.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Communicatie poort scanner"
        '
        'txtcompoort
        '
        Me.txtcompoort.Location = New System.Drawing.Point(189, 100)
        Me.txtcompoort.Name = "txtcompoort"
        Me.txtcompoort.Size = New System.Drawing.Size(41, 20)
        Me.txtcompoort.TabIndex = 2
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Butannuleren
        '
        Me.Butannuleren.Location = New System.Drawing.Point(351, 406)
        Me.Butannuleren.Name = "Butannuleren"
        Me.Butannuleren.Size = New System.Drawing.Size(131, 32)
        Me.Butannuleren.TabIndex = 3
        Me.Butannuleren.Text = "&Annuleren"
        Me.Butannuleren.UseVisualStyleBackColor = True
        '
        'Butok
        '
        Me.Butok.Location = New System.Drawing.Point(491, 406)
        Me.Butok.Name = "Butok"
        Me.Butok.Size = New System.Drawing.Size(150, 32)
        Me.Butok.TabIndex = 4
        Me.Butok.Text = "&OK"
        Me.Butok.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(647, 441)
        Me.ShapeContainer1.TabIndex = 5
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 10
        Me.LineShape1.X2 = 640
        Me.LineShape1.Y1 = 130
        Me.LineShape1.Y2 = 129
        '
        'chkrijnummerweergeven
        '
        Me.chkrijnummerweergeven.AutoSize = True
        Me.chkrijnummerweergeven.Location = New System.Drawing.Point(15, 151)
        Me.chkrijnummerweergeven.Name = "chkrijnummerweergeven"
        Me.chkrijnummerweergeven.Size = New System.Drawing.Size(134, 17)
        Me.chkrijnummerweergeven.TabIndex = 6
        Me.chkrijnummerweergeven.Text = "Rij nummer weergeven"
        Me.chkrijnummerweergeven.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkrijnummerweergeven.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(402, 50)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Let op Scan gegevens van apparaat eerst uitlezen voor dat u een nieuw scan progra" & _
            "maa installeerd !!!!"
        '
        'chkplukscandatfileeerstwissen
        '
        Me.chkplukscandatfileeerstwissen.AutoSize = True
        Me.chkplukscandatfileeerstwissen.Location = New System.Drawing.Point(15, 226)
        Me.chkplukscandatfileeerstwissen.Name = "chkplukscandatfileeerstwissen"
        Me.chkplukscandatfileeerstwissen.Size = New System.Drawing.Size(233, 17)
        Me.chkplukscandatfileeerstwissen.TabIndex = 8
        Me.chkplukscandatfileeerstwissen.Text = "Plukscan data bestand  wissen voor inlezen"
        Me.chkplukscandatfileeerstwissen.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(348, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(284, 50)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Met deze optie is het mogelijk om ook kg gegevens per rij te registreren  je moet " & _
            "dan wel het juiste scan programma in het apparaat laden"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(351, 226)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(281, 68)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'chkbegintijdgebruikenvoorkgberekening
        '
        Me.chkbegintijdgebruikenvoorkgberekening.AutoSize = True
        Me.chkbegintijdgebruikenvoorkgberekening.Location = New System.Drawing.Point(15, 333)
        Me.chkbegintijdgebruikenvoorkgberekening.Name = "chkbegintijdgebruikenvoorkgberekening"
        Me.chkbegintijdgebruikenvoorkgberekening.Size = New System.Drawing.Size(243, 17)
        Me.chkbegintijdgebruikenvoorkgberekening.TabIndex = 11
        Me.chkbegintijdgebruikenvoorkgberekening.Text = "Begintijd gebruiken om KG / uur te berekenen"
        Me.chkbegintijdgebruikenvoorkgberekening.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(351, 322)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(281, 70)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(80, 356)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Standaard begin tijd ( UU:MM)"
        '
        'txtbegintijdgroep
        '
        Me.txtbegintijdgroep.Location = New System.Drawing.Point(241, 356)
        Me.txtbegintijdgroep.Name = "txtbegintijdgroep"
        Me.txtbegintijdgroep.Size = New System.Drawing.Size(76, 20)
        Me.txtbegintijdgroep.TabIndex = 14
        '
        'frminstellingen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 441)
        Me.Controls.Add(Me.txtbegintijdgroep)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.chkbegintijdgebruikenvoorkgberekening)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.chkplukscandatfileeerstwissen)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkrijnummerweergeven)
        Me.Controls.Add(Me.Butok)
        Me.Controls.Add(Me.Butannuleren)
        Me.Controls.Add(Me.txtcompoort)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Butscanprogrammainstalleren)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "frminstellingen"
        Me.Text = "frminstellingen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Butscanprogrammainstalleren As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcompoort As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Butannuleren As System.Windows.Forms.Button
    Friend WithEvents Butok As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents chkrijnummerweergeven As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkplukscandatfileeerstwissen As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkbegintijdgebruikenvoorkgberekening As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtbegintijdgroep As System.Windows.Forms.TextBox
End Class
