<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateDB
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateDB))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBoxTabSF = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxTabStruk = New System.Windows.Forms.TextBox()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.ListBox21 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ButtonPrüfung = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBoxErgebnis = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonUpdate = New System.Windows.Forms.Button()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.SfDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.ButtonEnde = New System.Windows.Forms.Button()
        CType(Me.SfDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Black
        Me.ListBox1.ForeColor = System.Drawing.Color.Lime
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(400, 234)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(200, 446)
        Me.ListBox1.TabIndex = 0
        '
        'TextBoxTabSF
        '
        Me.TextBoxTabSF.BackColor = System.Drawing.Color.Black
        Me.TextBoxTabSF.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxTabSF.Location = New System.Drawing.Point(143, 6)
        Me.TextBoxTabSF.Name = "TextBoxTabSF"
        Me.TextBoxTabSF.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTabSF.TabIndex = 1
        Me.TextBoxTabSF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Anzahl Tabellen SFData:"
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.Black
        Me.ListBox2.ForeColor = System.Drawing.Color.Lime
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(650, 234)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(200, 446)
        Me.ListBox2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Anzahl Tabellen Struktur:"
        '
        'TextBoxTabStruk
        '
        Me.TextBoxTabStruk.BackColor = System.Drawing.Color.Black
        Me.TextBoxTabStruk.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxTabStruk.Location = New System.Drawing.Point(143, 32)
        Me.TextBoxTabStruk.Name = "TextBoxTabStruk"
        Me.TextBoxTabStruk.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTabStruk.TabIndex = 4
        Me.TextBoxTabStruk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox11
        '
        Me.ListBox11.BackColor = System.Drawing.Color.Black
        Me.ListBox11.ForeColor = System.Drawing.Color.Lime
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(866, 234)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(62, 446)
        Me.ListBox11.TabIndex = 6
        '
        'ListBox21
        '
        Me.ListBox21.BackColor = System.Drawing.Color.Black
        Me.ListBox21.ForeColor = System.Drawing.Color.Lime
        Me.ListBox21.FormattingEnabled = True
        Me.ListBox21.Location = New System.Drawing.Point(968, 234)
        Me.ListBox21.Name = "ListBox21"
        Me.ListBox21.Size = New System.Drawing.Size(62, 446)
        Me.ListBox21.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(465, 215)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Tabellen"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(697, 215)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Tabellen neu"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(958, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Felder neu"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(871, 215)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Felder"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(606, 445)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 23)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "<>"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.Black
        Me.ListBox3.ForeColor = System.Drawing.Color.Lime
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(934, 234)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(28, 446)
        Me.ListBox3.TabIndex = 13
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.Color.Black
        Me.ListBox4.ForeColor = System.Drawing.Color.Lime
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(15, 234)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(365, 446)
        Me.ListBox4.TabIndex = 14
        '
        'ButtonPrüfung
        '
        Me.ButtonPrüfung.Location = New System.Drawing.Point(15, 61)
        Me.ButtonPrüfung.Name = "ButtonPrüfung"
        Me.ButtonPrüfung.Size = New System.Drawing.Size(109, 25)
        Me.ButtonPrüfung.TabIndex = 15
        Me.ButtonPrüfung.Text = "Starte Prüfung"
        Me.ButtonPrüfung.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.Black
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar1.Location = New System.Drawing.Point(179, 67)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(5)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(851, 12)
        Me.ProgressBar1.Step = 2
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 25
        Me.ProgressBar1.Visible = False
        '
        'TextBoxErgebnis
        '
        Me.TextBoxErgebnis.BackColor = System.Drawing.Color.Black
        Me.TextBoxErgebnis.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxErgebnis.ForeColor = System.Drawing.Color.Red
        Me.TextBoxErgebnis.Location = New System.Drawing.Point(179, 94)
        Me.TextBoxErgebnis.Name = "TextBoxErgebnis"
        Me.TextBoxErgebnis.Size = New System.Drawing.Size(851, 31)
        Me.TextBoxErgebnis.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(161, 16)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Ergebnis der Prüfung :"
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.BackColor = System.Drawing.Color.Green
        Me.ButtonUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUpdate.ForeColor = System.Drawing.Color.White
        Me.ButtonUpdate.Location = New System.Drawing.Point(15, 132)
        Me.ButtonUpdate.Name = "ButtonUpdate"
        Me.ButtonUpdate.Size = New System.Drawing.Size(109, 81)
        Me.ButtonUpdate.TabIndex = 28
        Me.ButtonUpdate.Text = "Update jetzt Starten"
        Me.ButtonUpdate.UseVisualStyleBackColor = False
        Me.ButtonUpdate.Visible = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.BackColor = System.Drawing.Color.Black
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar2.Location = New System.Drawing.Point(179, 166)
        Me.ProgressBar2.Margin = New System.Windows.Forms.Padding(5)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(851, 12)
        Me.ProgressBar2.Step = 3
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 29
        Me.ProgressBar2.Visible = False
        '
        'SfDataDataSet
        '
        Me.SfDataDataSet.DataSetName = "SFDataDataSet"
        Me.SfDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonEnde
        '
        Me.ButtonEnde.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEnde.Location = New System.Drawing.Point(1073, 9)
        Me.ButtonEnde.Name = "ButtonEnde"
        Me.ButtonEnde.Size = New System.Drawing.Size(202, 157)
        Me.ButtonEnde.TabIndex = 33
        Me.ButtonEnde.Text = "E N D E"
        Me.ButtonEnde.UseVisualStyleBackColor = True
        '
        'UpdateDB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 692)
        Me.Controls.Add(Me.ButtonEnde)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.ButtonUpdate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxErgebnis)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonPrüfung)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListBox21)
        Me.Controls.Add(Me.ListBox11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxTabStruk)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxTabSF)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UpdateDB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update"
        CType(Me.SfDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxTabSF As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTabStruk As System.Windows.Forms.TextBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox21 As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ButtonPrüfung As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBoxErgebnis As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonUpdate As System.Windows.Forms.Button
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents SfDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents ButtonEnde As System.Windows.Forms.Button
End Class
