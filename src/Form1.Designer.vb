<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtFilename = New System.Windows.Forms.TextBox
        Me.butLoad = New System.Windows.Forms.Button
        Me.txtPlayer1 = New System.Windows.Forms.TextBox
        Me.txtPlayer2 = New System.Windows.Forms.TextBox
        Me.txtPlayer3 = New System.Windows.Forms.TextBox
        Me.txtPlayer4 = New System.Windows.Forms.TextBox
        Me.txtPlayer5 = New System.Windows.Forms.TextBox
        Me.txtPlayer6 = New System.Windows.Forms.TextBox
        Me.txtPlayer7 = New System.Windows.Forms.TextBox
        Me.txtPlayer8 = New System.Windows.Forms.TextBox
        Me.lblPlayer1 = New System.Windows.Forms.Label
        Me.lblPlayer2 = New System.Windows.Forms.Label
        Me.lblPlayer3 = New System.Windows.Forms.Label
        Me.lblPlayer4 = New System.Windows.Forms.Label
        Me.lblPlayer8 = New System.Windows.Forms.Label
        Me.lblPlayer7 = New System.Windows.Forms.Label
        Me.lblPlayer6 = New System.Windows.Forms.Label
        Me.lblPlayer5 = New System.Windows.Forms.Label
        Me.lblPlayer12 = New System.Windows.Forms.Label
        Me.lblPlayer11 = New System.Windows.Forms.Label
        Me.lblPlayer10 = New System.Windows.Forms.Label
        Me.lblPlayer9 = New System.Windows.Forms.Label
        Me.lblPlayer16 = New System.Windows.Forms.Label
        Me.lblPlayer15 = New System.Windows.Forms.Label
        Me.lblPlayer14 = New System.Windows.Forms.Label
        Me.lblPlayer13 = New System.Windows.Forms.Label
        Me.txtPlayer16 = New System.Windows.Forms.TextBox
        Me.txtPlayer15 = New System.Windows.Forms.TextBox
        Me.txtPlayer14 = New System.Windows.Forms.TextBox
        Me.txtPlayer13 = New System.Windows.Forms.TextBox
        Me.txtPlayer12 = New System.Windows.Forms.TextBox
        Me.txtPlayer11 = New System.Windows.Forms.TextBox
        Me.txtPlayer10 = New System.Windows.Forms.TextBox
        Me.txtPlayer9 = New System.Windows.Forms.TextBox
        Me.butSave = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtFilename
        '
        Me.txtFilename.Location = New System.Drawing.Point(13, 13)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.Size = New System.Drawing.Size(272, 20)
        Me.txtFilename.TabIndex = 0
        Me.txtFilename.Text = "c:\stars\starsjrc4.exe"
        '
        'butLoad
        '
        Me.butLoad.Location = New System.Drawing.Point(292, 13)
        Me.butLoad.Name = "butLoad"
        Me.butLoad.Size = New System.Drawing.Size(75, 23)
        Me.butLoad.TabIndex = 1
        Me.butLoad.Text = "Load .exe"
        Me.butLoad.UseVisualStyleBackColor = True
        '
        'txtPlayer1
        '
        Me.txtPlayer1.Location = New System.Drawing.Point(123, 36)
        Me.txtPlayer1.Name = "txtPlayer1"
        Me.txtPlayer1.ReadOnly = True
        Me.txtPlayer1.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer1.TabIndex = 2
        Me.txtPlayer1.Text = "FFFFFF"
        '
        'txtPlayer2
        '
        Me.txtPlayer2.Location = New System.Drawing.Point(123, 62)
        Me.txtPlayer2.Name = "txtPlayer2"
        Me.txtPlayer2.ReadOnly = True
        Me.txtPlayer2.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer2.TabIndex = 3
        Me.txtPlayer2.Text = "FFFFFF"
        '
        'txtPlayer3
        '
        Me.txtPlayer3.Location = New System.Drawing.Point(122, 88)
        Me.txtPlayer3.Name = "txtPlayer3"
        Me.txtPlayer3.ReadOnly = True
        Me.txtPlayer3.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer3.TabIndex = 4
        Me.txtPlayer3.Text = "FFFFFF"
        '
        'txtPlayer4
        '
        Me.txtPlayer4.Location = New System.Drawing.Point(123, 114)
        Me.txtPlayer4.Name = "txtPlayer4"
        Me.txtPlayer4.ReadOnly = True
        Me.txtPlayer4.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer4.TabIndex = 5
        Me.txtPlayer4.Text = "FFFFFF"
        '
        'txtPlayer5
        '
        Me.txtPlayer5.Location = New System.Drawing.Point(123, 140)
        Me.txtPlayer5.Name = "txtPlayer5"
        Me.txtPlayer5.ReadOnly = True
        Me.txtPlayer5.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer5.TabIndex = 6
        Me.txtPlayer5.Text = "FFFFFF"
        '
        'txtPlayer6
        '
        Me.txtPlayer6.Location = New System.Drawing.Point(123, 166)
        Me.txtPlayer6.Name = "txtPlayer6"
        Me.txtPlayer6.ReadOnly = True
        Me.txtPlayer6.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer6.TabIndex = 7
        Me.txtPlayer6.Text = "FFFFFF"
        '
        'txtPlayer7
        '
        Me.txtPlayer7.Location = New System.Drawing.Point(123, 192)
        Me.txtPlayer7.Name = "txtPlayer7"
        Me.txtPlayer7.ReadOnly = True
        Me.txtPlayer7.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer7.TabIndex = 8
        Me.txtPlayer7.Text = "FFFFFF"
        '
        'txtPlayer8
        '
        Me.txtPlayer8.Location = New System.Drawing.Point(123, 218)
        Me.txtPlayer8.Name = "txtPlayer8"
        Me.txtPlayer8.ReadOnly = True
        Me.txtPlayer8.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer8.TabIndex = 9
        Me.txtPlayer8.Text = "FFFFFF"
        '
        'lblPlayer1
        '
        Me.lblPlayer1.BackColor = System.Drawing.Color.Black
        Me.lblPlayer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer1.ForeColor = System.Drawing.Color.White
        Me.lblPlayer1.Location = New System.Drawing.Point(12, 36)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.lblPlayer1.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer1.TabIndex = 18
        Me.lblPlayer1.Text = "Player 1 Colour"
        Me.lblPlayer1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer2
        '
        Me.lblPlayer2.BackColor = System.Drawing.Color.Black
        Me.lblPlayer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer2.ForeColor = System.Drawing.Color.White
        Me.lblPlayer2.Location = New System.Drawing.Point(12, 62)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.lblPlayer2.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer2.TabIndex = 19
        Me.lblPlayer2.Text = "Player 2 Colour"
        Me.lblPlayer2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer3
        '
        Me.lblPlayer3.BackColor = System.Drawing.Color.Black
        Me.lblPlayer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer3.ForeColor = System.Drawing.Color.White
        Me.lblPlayer3.Location = New System.Drawing.Point(12, 88)
        Me.lblPlayer3.Name = "lblPlayer3"
        Me.lblPlayer3.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer3.TabIndex = 20
        Me.lblPlayer3.Text = "Player 3 Colour"
        Me.lblPlayer3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer4
        '
        Me.lblPlayer4.BackColor = System.Drawing.Color.Black
        Me.lblPlayer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer4.ForeColor = System.Drawing.Color.White
        Me.lblPlayer4.Location = New System.Drawing.Point(12, 114)
        Me.lblPlayer4.Name = "lblPlayer4"
        Me.lblPlayer4.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer4.TabIndex = 21
        Me.lblPlayer4.Text = "Player 4 Colour"
        Me.lblPlayer4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer8
        '
        Me.lblPlayer8.BackColor = System.Drawing.Color.Black
        Me.lblPlayer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer8.ForeColor = System.Drawing.Color.White
        Me.lblPlayer8.Location = New System.Drawing.Point(12, 218)
        Me.lblPlayer8.Name = "lblPlayer8"
        Me.lblPlayer8.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer8.TabIndex = 25
        Me.lblPlayer8.Text = "Player 8 Colour"
        Me.lblPlayer8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer7
        '
        Me.lblPlayer7.BackColor = System.Drawing.Color.Black
        Me.lblPlayer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer7.ForeColor = System.Drawing.Color.White
        Me.lblPlayer7.Location = New System.Drawing.Point(12, 192)
        Me.lblPlayer7.Name = "lblPlayer7"
        Me.lblPlayer7.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer7.TabIndex = 24
        Me.lblPlayer7.Text = "Player 7 Colour"
        Me.lblPlayer7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer6
        '
        Me.lblPlayer6.BackColor = System.Drawing.Color.Black
        Me.lblPlayer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer6.ForeColor = System.Drawing.Color.White
        Me.lblPlayer6.Location = New System.Drawing.Point(12, 166)
        Me.lblPlayer6.Name = "lblPlayer6"
        Me.lblPlayer6.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer6.TabIndex = 23
        Me.lblPlayer6.Text = "Player 6 Colour"
        Me.lblPlayer6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer5
        '
        Me.lblPlayer5.BackColor = System.Drawing.Color.Black
        Me.lblPlayer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer5.ForeColor = System.Drawing.Color.White
        Me.lblPlayer5.Location = New System.Drawing.Point(12, 140)
        Me.lblPlayer5.Name = "lblPlayer5"
        Me.lblPlayer5.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer5.TabIndex = 22
        Me.lblPlayer5.Text = "Player 5 Colour"
        Me.lblPlayer5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer12
        '
        Me.lblPlayer12.BackColor = System.Drawing.Color.Black
        Me.lblPlayer12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer12.ForeColor = System.Drawing.Color.White
        Me.lblPlayer12.Location = New System.Drawing.Point(12, 322)
        Me.lblPlayer12.Name = "lblPlayer12"
        Me.lblPlayer12.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer12.TabIndex = 29
        Me.lblPlayer12.Text = "Player 12 Colour"
        Me.lblPlayer12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer11
        '
        Me.lblPlayer11.BackColor = System.Drawing.Color.Black
        Me.lblPlayer11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer11.ForeColor = System.Drawing.Color.White
        Me.lblPlayer11.Location = New System.Drawing.Point(12, 296)
        Me.lblPlayer11.Name = "lblPlayer11"
        Me.lblPlayer11.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer11.TabIndex = 28
        Me.lblPlayer11.Text = "Player 11 Colour"
        Me.lblPlayer11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer10
        '
        Me.lblPlayer10.BackColor = System.Drawing.Color.Black
        Me.lblPlayer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer10.ForeColor = System.Drawing.Color.White
        Me.lblPlayer10.Location = New System.Drawing.Point(12, 270)
        Me.lblPlayer10.Name = "lblPlayer10"
        Me.lblPlayer10.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer10.TabIndex = 27
        Me.lblPlayer10.Text = "Player 10 Colour"
        Me.lblPlayer10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer9
        '
        Me.lblPlayer9.BackColor = System.Drawing.Color.Black
        Me.lblPlayer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer9.ForeColor = System.Drawing.Color.White
        Me.lblPlayer9.Location = New System.Drawing.Point(12, 244)
        Me.lblPlayer9.Name = "lblPlayer9"
        Me.lblPlayer9.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer9.TabIndex = 26
        Me.lblPlayer9.Text = "Player 9 Colour"
        Me.lblPlayer9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer16
        '
        Me.lblPlayer16.BackColor = System.Drawing.Color.Black
        Me.lblPlayer16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer16.ForeColor = System.Drawing.Color.White
        Me.lblPlayer16.Location = New System.Drawing.Point(12, 426)
        Me.lblPlayer16.Name = "lblPlayer16"
        Me.lblPlayer16.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer16.TabIndex = 33
        Me.lblPlayer16.Text = "Player 16 Colour"
        Me.lblPlayer16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer15
        '
        Me.lblPlayer15.BackColor = System.Drawing.Color.Black
        Me.lblPlayer15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer15.ForeColor = System.Drawing.Color.White
        Me.lblPlayer15.Location = New System.Drawing.Point(12, 400)
        Me.lblPlayer15.Name = "lblPlayer15"
        Me.lblPlayer15.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer15.TabIndex = 32
        Me.lblPlayer15.Text = "Player 15 Colour"
        Me.lblPlayer15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer14
        '
        Me.lblPlayer14.BackColor = System.Drawing.Color.Black
        Me.lblPlayer14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer14.ForeColor = System.Drawing.Color.White
        Me.lblPlayer14.Location = New System.Drawing.Point(12, 374)
        Me.lblPlayer14.Name = "lblPlayer14"
        Me.lblPlayer14.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer14.TabIndex = 31
        Me.lblPlayer14.Text = "Player 14 Colour"
        Me.lblPlayer14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlayer13
        '
        Me.lblPlayer13.BackColor = System.Drawing.Color.Black
        Me.lblPlayer13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer13.ForeColor = System.Drawing.Color.White
        Me.lblPlayer13.Location = New System.Drawing.Point(12, 348)
        Me.lblPlayer13.Name = "lblPlayer13"
        Me.lblPlayer13.Size = New System.Drawing.Size(100, 20)
        Me.lblPlayer13.TabIndex = 30
        Me.lblPlayer13.Text = "Player 13 Colour"
        Me.lblPlayer13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPlayer16
        '
        Me.txtPlayer16.Location = New System.Drawing.Point(123, 426)
        Me.txtPlayer16.Name = "txtPlayer16"
        Me.txtPlayer16.ReadOnly = True
        Me.txtPlayer16.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer16.TabIndex = 41
        Me.txtPlayer16.Text = "FFFFFF"
        '
        'txtPlayer15
        '
        Me.txtPlayer15.Location = New System.Drawing.Point(123, 400)
        Me.txtPlayer15.Name = "txtPlayer15"
        Me.txtPlayer15.ReadOnly = True
        Me.txtPlayer15.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer15.TabIndex = 40
        Me.txtPlayer15.Text = "FFFFFF"
        '
        'txtPlayer14
        '
        Me.txtPlayer14.Location = New System.Drawing.Point(123, 374)
        Me.txtPlayer14.Name = "txtPlayer14"
        Me.txtPlayer14.ReadOnly = True
        Me.txtPlayer14.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer14.TabIndex = 39
        Me.txtPlayer14.Text = "FFFFFF"
        '
        'txtPlayer13
        '
        Me.txtPlayer13.Location = New System.Drawing.Point(123, 348)
        Me.txtPlayer13.Name = "txtPlayer13"
        Me.txtPlayer13.ReadOnly = True
        Me.txtPlayer13.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer13.TabIndex = 38
        Me.txtPlayer13.Text = "FFFFFF"
        '
        'txtPlayer12
        '
        Me.txtPlayer12.Location = New System.Drawing.Point(123, 322)
        Me.txtPlayer12.Name = "txtPlayer12"
        Me.txtPlayer12.ReadOnly = True
        Me.txtPlayer12.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer12.TabIndex = 37
        Me.txtPlayer12.Text = "FFFFFF"
        '
        'txtPlayer11
        '
        Me.txtPlayer11.Location = New System.Drawing.Point(122, 296)
        Me.txtPlayer11.Name = "txtPlayer11"
        Me.txtPlayer11.ReadOnly = True
        Me.txtPlayer11.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer11.TabIndex = 36
        Me.txtPlayer11.Text = "FFFFFF"
        '
        'txtPlayer10
        '
        Me.txtPlayer10.Location = New System.Drawing.Point(123, 270)
        Me.txtPlayer10.Name = "txtPlayer10"
        Me.txtPlayer10.ReadOnly = True
        Me.txtPlayer10.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer10.TabIndex = 35
        Me.txtPlayer10.Text = "FFFFFF"
        '
        'txtPlayer9
        '
        Me.txtPlayer9.Location = New System.Drawing.Point(123, 244)
        Me.txtPlayer9.Name = "txtPlayer9"
        Me.txtPlayer9.ReadOnly = True
        Me.txtPlayer9.Size = New System.Drawing.Size(63, 20)
        Me.txtPlayer9.TabIndex = 34
        Me.txtPlayer9.Text = "FFFFFF"
        '
        'butSave
        '
        Me.butSave.Enabled = False
        Me.butSave.Location = New System.Drawing.Point(385, 13)
        Me.butSave.Name = "butSave"
        Me.butSave.Size = New System.Drawing.Size(75, 23)
        Me.butSave.TabIndex = 42
        Me.butSave.Text = "Save .exe"
        Me.butSave.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(221, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(239, 395)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 457)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.butSave)
        Me.Controls.Add(Me.txtPlayer16)
        Me.Controls.Add(Me.txtPlayer15)
        Me.Controls.Add(Me.txtPlayer14)
        Me.Controls.Add(Me.txtPlayer13)
        Me.Controls.Add(Me.txtPlayer12)
        Me.Controls.Add(Me.txtPlayer11)
        Me.Controls.Add(Me.txtPlayer10)
        Me.Controls.Add(Me.txtPlayer9)
        Me.Controls.Add(Me.lblPlayer16)
        Me.Controls.Add(Me.lblPlayer15)
        Me.Controls.Add(Me.lblPlayer14)
        Me.Controls.Add(Me.lblPlayer13)
        Me.Controls.Add(Me.lblPlayer12)
        Me.Controls.Add(Me.lblPlayer11)
        Me.Controls.Add(Me.lblPlayer10)
        Me.Controls.Add(Me.lblPlayer9)
        Me.Controls.Add(Me.lblPlayer8)
        Me.Controls.Add(Me.lblPlayer7)
        Me.Controls.Add(Me.lblPlayer6)
        Me.Controls.Add(Me.lblPlayer5)
        Me.Controls.Add(Me.lblPlayer4)
        Me.Controls.Add(Me.lblPlayer3)
        Me.Controls.Add(Me.lblPlayer2)
        Me.Controls.Add(Me.lblPlayer1)
        Me.Controls.Add(Me.txtPlayer8)
        Me.Controls.Add(Me.txtPlayer7)
        Me.Controls.Add(Me.txtPlayer6)
        Me.Controls.Add(Me.txtPlayer5)
        Me.Controls.Add(Me.txtPlayer4)
        Me.Controls.Add(Me.txtPlayer3)
        Me.Controls.Add(Me.txtPlayer2)
        Me.Controls.Add(Me.txtPlayer1)
        Me.Controls.Add(Me.butLoad)
        Me.Controls.Add(Me.txtFilename)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFilename As System.Windows.Forms.TextBox
    Friend WithEvents butLoad As System.Windows.Forms.Button
    Friend WithEvents txtPlayer1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer8 As System.Windows.Forms.TextBox
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer3 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer4 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer8 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer7 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer6 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer5 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer12 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer11 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer10 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer9 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer16 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer15 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer14 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer13 As System.Windows.Forms.Label
    Friend WithEvents txtPlayer16 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer15 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer14 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer13 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer12 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer11 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer10 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer9 As System.Windows.Forms.TextBox
    Friend WithEvents butSave As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
