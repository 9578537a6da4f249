Namespace Bingo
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblB1 = New System.Windows.Forms.Label()
        Me.lblB2 = New System.Windows.Forms.Label()
        Me.lblB3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblB4 = New System.Windows.Forms.Label()
        Me.lblB5 = New System.Windows.Forms.Label()
        Me.lblI5 = New System.Windows.Forms.Label()
        Me.lblI4 = New System.Windows.Forms.Label()
        Me.lblI3 = New System.Windows.Forms.Label()
        Me.lblI2 = New System.Windows.Forms.Label()
        Me.lblI1 = New System.Windows.Forms.Label()
        Me.lblN5 = New System.Windows.Forms.Label()
        Me.lblN4 = New System.Windows.Forms.Label()
        Me.lblN3 = New System.Windows.Forms.Label()
        Me.lblN2 = New System.Windows.Forms.Label()
        Me.lblN1 = New System.Windows.Forms.Label()
        Me.lblG5 = New System.Windows.Forms.Label()
        Me.lblG4 = New System.Windows.Forms.Label()
        Me.lblG3 = New System.Windows.Forms.Label()
        Me.lblG2 = New System.Windows.Forms.Label()
        Me.lblG1 = New System.Windows.Forms.Label()
        Me.lblO5 = New System.Windows.Forms.Label()
        Me.lblO4 = New System.Windows.Forms.Label()
        Me.lblO3 = New System.Windows.Forms.Label()
        Me.lblO2 = New System.Windows.Forms.Label()
        Me.lblO1 = New System.Windows.Forms.Label()
        Me.btnNumber = New System.Windows.Forms.Button()
        Me.txtBallPick = New System.Windows.Forms.TextBox()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(118, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 56)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "B"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(227, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 56)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "I"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(322, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 56)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "N"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(422, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 56)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "G"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(524, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 56)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "O"
        '
        'lblB1
        '
        Me.lblB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1.Location = New System.Drawing.Point(115, 129)
        Me.lblB1.Name = "lblB1"
        Me.lblB1.Size = New System.Drawing.Size(59, 56)
        Me.lblB1.TabIndex = 6
        Me.lblB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB2
        '
        Me.lblB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB2.Location = New System.Drawing.Point(115, 215)
        Me.lblB2.Name = "lblB2"
        Me.lblB2.Size = New System.Drawing.Size(59, 56)
        Me.lblB2.TabIndex = 7
        Me.lblB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB3
        '
        Me.lblB3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB3.Location = New System.Drawing.Point(115, 300)
        Me.lblB3.Name = "lblB3"
        Me.lblB3.Size = New System.Drawing.Size(61, 58)
        Me.lblB3.TabIndex = 8
        Me.lblB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(115, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(472, 81)
        Me.Label10.TabIndex = 9
        '
        'lblB4
        '
        Me.lblB4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB4.Location = New System.Drawing.Point(115, 389)
        Me.lblB4.Name = "lblB4"
        Me.lblB4.Size = New System.Drawing.Size(61, 58)
        Me.lblB4.TabIndex = 10
        Me.lblB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB5
        '
        Me.lblB5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB5.Location = New System.Drawing.Point(115, 487)
        Me.lblB5.Name = "lblB5"
        Me.lblB5.Size = New System.Drawing.Size(61, 58)
        Me.lblB5.TabIndex = 11
        Me.lblB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI5
        '
        Me.lblI5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblI5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI5.Location = New System.Drawing.Point(214, 487)
        Me.lblI5.Name = "lblI5"
        Me.lblI5.Size = New System.Drawing.Size(61, 58)
        Me.lblI5.TabIndex = 16
        Me.lblI5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI4
        '
        Me.lblI4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblI4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI4.Location = New System.Drawing.Point(214, 389)
        Me.lblI4.Name = "lblI4"
        Me.lblI4.Size = New System.Drawing.Size(61, 58)
        Me.lblI4.TabIndex = 15
        Me.lblI4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI3
        '
        Me.lblI3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblI3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI3.Location = New System.Drawing.Point(214, 300)
        Me.lblI3.Name = "lblI3"
        Me.lblI3.Size = New System.Drawing.Size(61, 58)
        Me.lblI3.TabIndex = 14
        Me.lblI3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2
        '
        Me.lblI2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblI2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2.Location = New System.Drawing.Point(214, 215)
        Me.lblI2.Name = "lblI2"
        Me.lblI2.Size = New System.Drawing.Size(59, 56)
        Me.lblI2.TabIndex = 13
        Me.lblI2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI1
        '
        Me.lblI1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblI1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1.Location = New System.Drawing.Point(214, 129)
        Me.lblI1.Name = "lblI1"
        Me.lblI1.Size = New System.Drawing.Size(59, 56)
        Me.lblI1.TabIndex = 12
        Me.lblI1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN5
        '
        Me.lblN5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN5.Location = New System.Drawing.Point(321, 487)
        Me.lblN5.Name = "lblN5"
        Me.lblN5.Size = New System.Drawing.Size(61, 58)
        Me.lblN5.TabIndex = 21
        Me.lblN5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN4
        '
        Me.lblN4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN4.Location = New System.Drawing.Point(321, 389)
        Me.lblN4.Name = "lblN4"
        Me.lblN4.Size = New System.Drawing.Size(61, 58)
        Me.lblN4.TabIndex = 20
        Me.lblN4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN3
        '
        Me.lblN3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN3.Location = New System.Drawing.Point(321, 300)
        Me.lblN3.Name = "lblN3"
        Me.lblN3.Size = New System.Drawing.Size(61, 58)
        Me.lblN3.TabIndex = 19
        Me.lblN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN2
        '
        Me.lblN2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN2.Location = New System.Drawing.Point(321, 215)
        Me.lblN2.Name = "lblN2"
        Me.lblN2.Size = New System.Drawing.Size(59, 56)
        Me.lblN2.TabIndex = 18
        Me.lblN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblN1
        '
        Me.lblN1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN1.Location = New System.Drawing.Point(321, 129)
        Me.lblN1.Name = "lblN1"
        Me.lblN1.Size = New System.Drawing.Size(59, 56)
        Me.lblN1.TabIndex = 17
        Me.lblN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG5
        '
        Me.lblG5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblG5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG5.Location = New System.Drawing.Point(423, 487)
        Me.lblG5.Name = "lblG5"
        Me.lblG5.Size = New System.Drawing.Size(61, 58)
        Me.lblG5.TabIndex = 26
        Me.lblG5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG4
        '
        Me.lblG4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblG4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG4.Location = New System.Drawing.Point(423, 389)
        Me.lblG4.Name = "lblG4"
        Me.lblG4.Size = New System.Drawing.Size(61, 58)
        Me.lblG4.TabIndex = 25
        Me.lblG4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG3
        '
        Me.lblG3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblG3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG3.Location = New System.Drawing.Point(423, 300)
        Me.lblG3.Name = "lblG3"
        Me.lblG3.Size = New System.Drawing.Size(61, 58)
        Me.lblG3.TabIndex = 24
        Me.lblG3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG2
        '
        Me.lblG2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblG2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG2.Location = New System.Drawing.Point(423, 215)
        Me.lblG2.Name = "lblG2"
        Me.lblG2.Size = New System.Drawing.Size(59, 56)
        Me.lblG2.TabIndex = 23
        Me.lblG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG1
        '
        Me.lblG1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblG1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG1.Location = New System.Drawing.Point(423, 129)
        Me.lblG1.Name = "lblG1"
        Me.lblG1.Size = New System.Drawing.Size(59, 56)
        Me.lblG1.TabIndex = 22
        Me.lblG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblO5
        '
        Me.lblO5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblO5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblO5.Location = New System.Drawing.Point(526, 487)
        Me.lblO5.Name = "lblO5"
        Me.lblO5.Size = New System.Drawing.Size(61, 58)
        Me.lblO5.TabIndex = 31
        Me.lblO5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblO4
        '
        Me.lblO4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblO4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblO4.Location = New System.Drawing.Point(526, 389)
        Me.lblO4.Name = "lblO4"
        Me.lblO4.Size = New System.Drawing.Size(61, 58)
        Me.lblO4.TabIndex = 30
        Me.lblO4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblO3
        '
        Me.lblO3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblO3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblO3.Location = New System.Drawing.Point(526, 300)
        Me.lblO3.Name = "lblO3"
        Me.lblO3.Size = New System.Drawing.Size(61, 58)
        Me.lblO3.TabIndex = 29
        Me.lblO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblO2
        '
        Me.lblO2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblO2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblO2.Location = New System.Drawing.Point(526, 215)
        Me.lblO2.Name = "lblO2"
        Me.lblO2.Size = New System.Drawing.Size(59, 56)
        Me.lblO2.TabIndex = 28
        Me.lblO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblO1
        '
        Me.lblO1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblO1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblO1.Location = New System.Drawing.Point(526, 129)
        Me.lblO1.Name = "lblO1"
        Me.lblO1.Size = New System.Drawing.Size(59, 56)
        Me.lblO1.TabIndex = 27
        Me.lblO1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNumber
        '
        Me.btnNumber.Location = New System.Drawing.Point(639, 232)
        Me.btnNumber.Name = "btnNumber"
        Me.btnNumber.Size = New System.Drawing.Size(109, 23)
        Me.btnNumber.TabIndex = 32
        Me.btnNumber.Text = "Pick A Ball"
        Me.btnNumber.UseVisualStyleBackColor = True
        '
        'txtBallPick
        '
        Me.txtBallPick.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBallPick.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBallPick.Location = New System.Drawing.Point(659, 300)
        Me.txtBallPick.Multiline = True
        Me.txtBallPick.Name = "txtBallPick"
        Me.txtBallPick.Size = New System.Drawing.Size(61, 58)
        Me.txtBallPick.TabIndex = 37
        Me.txtBallPick.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnNewGame
        '
        Me.btnNewGame.Location = New System.Drawing.Point(639, 402)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(109, 23)
        Me.btnNewGame.TabIndex = 38
        Me.btnNewGame.Text = "New Game"
        Me.btnNewGame.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 649)
        Me.Controls.Add(Me.btnNewGame)
        Me.Controls.Add(Me.txtBallPick)
        Me.Controls.Add(Me.btnNumber)
        Me.Controls.Add(Me.lblO5)
        Me.Controls.Add(Me.lblO4)
        Me.Controls.Add(Me.lblO3)
        Me.Controls.Add(Me.lblO2)
        Me.Controls.Add(Me.lblO1)
        Me.Controls.Add(Me.lblG5)
        Me.Controls.Add(Me.lblG4)
        Me.Controls.Add(Me.lblG3)
        Me.Controls.Add(Me.lblG2)
        Me.Controls.Add(Me.lblG1)
        Me.Controls.Add(Me.lblN5)
        Me.Controls.Add(Me.lblN4)
        Me.Controls.Add(Me.lblN3)
        Me.Controls.Add(Me.lblN2)
        Me.Controls.Add(Me.lblN1)
        Me.Controls.Add(Me.lblI5)
        Me.Controls.Add(Me.lblI4)
        Me.Controls.Add(Me.lblI3)
        Me.Controls.Add(Me.lblI2)
        Me.Controls.Add(Me.lblI1)
        Me.Controls.Add(Me.lblB5)
        Me.Controls.Add(Me.lblB4)
        Me.Controls.Add(Me.lblB3)
        Me.Controls.Add(Me.lblB2)
        Me.Controls.Add(Me.lblB1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Name = "Form1"
        Me.Text = "BINGO"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblB1 As Label
    Friend WithEvents lblB2 As Label
    Friend WithEvents lblB3 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents lblB4 As Label
    Friend WithEvents lblB5 As Label
    Friend WithEvents lblI5 As Label
    Friend WithEvents lblI4 As Label
    Friend WithEvents lblI3 As Label
    Friend WithEvents lblI2 As Label
    Friend WithEvents lblI1 As Label
    Friend WithEvents lblN5 As Label
    Friend WithEvents lblN4 As Label
    Friend WithEvents lblN3 As Label
    Friend WithEvents lblN2 As Label
    Friend WithEvents lblN1 As Label
    Friend WithEvents lblG5 As Label
    Friend WithEvents lblG4 As Label
    Friend WithEvents lblG3 As Label
    Friend WithEvents lblG2 As Label
    Friend WithEvents lblG1 As Label
    Friend WithEvents lblO5 As Label
    Friend WithEvents lblO4 As Label
    Friend WithEvents lblO3 As Label
    Friend WithEvents lblO2 As Label
    Friend WithEvents lblO1 As Label
    Friend WithEvents btnNumber As Button
    Friend WithEvents txtBallPick As TextBox
    Friend WithEvents btnNewGame As Button
End Class
End Namespace
