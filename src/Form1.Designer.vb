<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SelectedDateLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtMESEpiu = New System.Windows.Forms.Button()
        Me.ButMESEmeno = New System.Windows.Forms.Button()
        Me.ButANNOmeno = New System.Windows.Forms.Button()
        Me.ButANNOpiu = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SelectedDateLabel
        '
        Me.SelectedDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectedDateLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectedDateLabel.Location = New System.Drawing.Point(69, 25)
        Me.SelectedDateLabel.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.SelectedDateLabel.Name = "SelectedDateLabel"
        Me.SelectedDateLabel.Size = New System.Drawing.Size(526, 32)
        Me.SelectedDateLabel.TabIndex = 35
        Me.SelectedDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateLabel
        '
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Location = New System.Drawing.Point(302, 400)
        Me.DateLabel.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(293, 38)
        Me.DateLabel.TabIndex = 36
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Yellow
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(69, 71)
        Me.Label38.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 32)
        Me.Label38.TabIndex = 37
        Me.Label38.Text = "Lun"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Yellow
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(146, 71)
        Me.Label39.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 32)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "Mar"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Yellow
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(223, 71)
        Me.Label40.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 32)
        Me.Label40.TabIndex = 39
        Me.Label40.Text = "Mer"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Yellow
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(301, 71)
        Me.Label41.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 32)
        Me.Label41.TabIndex = 40
        Me.Label41.Text = "Gio"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Yellow
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(377, 71)
        Me.Label42.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(64, 32)
        Me.Label42.TabIndex = 41
        Me.Label42.Text = "Ven"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Yellow
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(453, 71)
        Me.Label43.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 32)
        Me.Label43.TabIndex = 42
        Me.Label43.Text = "Sab"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Yellow
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(531, 71)
        Me.Label44.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 32)
        Me.Label44.TabIndex = 43
        Me.Label44.Text = "Dom"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(69, 461)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 33)
        Me.Label1.TabIndex = 55
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(302, 461)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 33)
        Me.Label2.TabIndex = 56
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(486, 445)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 22)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "MESE"
        '
        'ButtMESEpiu
        '
        Me.ButtMESEpiu.Location = New System.Drawing.Point(550, 444)
        Me.ButtMESEpiu.Name = "ButtMESEpiu"
        Me.ButtMESEpiu.Size = New System.Drawing.Size(45, 24)
        Me.ButtMESEpiu.TabIndex = 58
        Me.ButtMESEpiu.Text = "+"
        Me.ButtMESEpiu.UseCompatibleTextRendering = True
        Me.ButtMESEpiu.UseVisualStyleBackColor = True
        '
        'ButMESEmeno
        '
        Me.ButMESEmeno.Location = New System.Drawing.Point(438, 444)
        Me.ButMESEmeno.Name = "ButMESEmeno"
        Me.ButMESEmeno.Size = New System.Drawing.Size(45, 24)
        Me.ButMESEmeno.TabIndex = 59
        Me.ButMESEmeno.Text = "-"
        Me.ButMESEmeno.UseCompatibleTextRendering = True
        Me.ButMESEmeno.UseVisualStyleBackColor = True
        '
        'ButANNOmeno
        '
        Me.ButANNOmeno.Location = New System.Drawing.Point(438, 471)
        Me.ButANNOmeno.Name = "ButANNOmeno"
        Me.ButANNOmeno.Size = New System.Drawing.Size(45, 24)
        Me.ButANNOmeno.TabIndex = 62
        Me.ButANNOmeno.Text = "-"
        Me.ButANNOmeno.UseCompatibleTextRendering = True
        Me.ButANNOmeno.UseVisualStyleBackColor = True
        '
        'ButANNOpiu
        '
        Me.ButANNOpiu.Location = New System.Drawing.Point(550, 471)
        Me.ButANNOpiu.Name = "ButANNOpiu"
        Me.ButANNOpiu.Size = New System.Drawing.Size(45, 24)
        Me.ButANNOpiu.TabIndex = 61
        Me.ButANNOpiu.Text = "+"
        Me.ButANNOpiu.UseCompatibleTextRendering = True
        Me.ButANNOpiu.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(486, 472)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 22)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "ANNO"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(673, 525)
        Me.Controls.Add(Me.ButANNOmeno)
        Me.Controls.Add(Me.ButANNOpiu)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ButMESEmeno)
        Me.Controls.Add(Me.ButtMESEpiu)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.SelectedDateLabel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Name = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelectedDateLabel As Label
    Friend WithEvents DateLabel As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ButtMESEpiu As Button
    Friend WithEvents ButMESEmeno As Button
    Friend WithEvents ButANNOmeno As Button
    Friend WithEvents ButANNOpiu As Button
    Friend WithEvents Label4 As Label
End Class
