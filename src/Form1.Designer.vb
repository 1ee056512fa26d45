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
        Me.EndBttn = New System.Windows.Forms.Button()
        Me.MileageLbl = New System.Windows.Forms.Label()
        Me.MileageTB = New System.Windows.Forms.TextBox()
        Me.RoundTripCB = New System.Windows.Forms.CheckBox()
        Me.GasPriceLbl = New System.Windows.Forms.Label()
        Me.GasPriceTB = New System.Windows.Forms.TextBox()
        Me.GasCost = New System.Windows.Forms.Button()
        Me.GasPriceLnk = New System.Windows.Forms.LinkLabel()
        Me.MpgTB = New System.Windows.Forms.TextBox()
        Me.MpgLbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'EndBttn
        '
        Me.EndBttn.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndBttn.Location = New System.Drawing.Point(341, 390)
        Me.EndBttn.Margin = New System.Windows.Forms.Padding(2)
        Me.EndBttn.Name = "EndBttn"
        Me.EndBttn.Size = New System.Drawing.Size(74, 33)
        Me.EndBttn.TabIndex = 0
        Me.EndBttn.Text = "Quit"
        Me.EndBttn.UseVisualStyleBackColor = True
        '
        'MileageLbl
        '
        Me.MileageLbl.AutoSize = True
        Me.MileageLbl.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MileageLbl.Location = New System.Drawing.Point(161, 59)
        Me.MileageLbl.Name = "MileageLbl"
        Me.MileageLbl.Size = New System.Drawing.Size(115, 18)
        Me.MileageLbl.TabIndex = 1
        Me.MileageLbl.Text = "One-Way Mileage"
        '
        'MileageTB
        '
        Me.MileageTB.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MileageTB.Location = New System.Drawing.Point(164, 80)
        Me.MileageTB.Name = "MileageTB"
        Me.MileageTB.Size = New System.Drawing.Size(112, 26)
        Me.MileageTB.TabIndex = 2
        '
        'RoundTripCB
        '
        Me.RoundTripCB.AutoSize = True
        Me.RoundTripCB.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundTripCB.Location = New System.Drawing.Point(172, 112)
        Me.RoundTripCB.Name = "RoundTripCB"
        Me.RoundTripCB.Size = New System.Drawing.Size(94, 22)
        Me.RoundTripCB.TabIndex = 3
        Me.RoundTripCB.Text = "Round Trip"
        Me.RoundTripCB.UseVisualStyleBackColor = True
        '
        'GasPriceLbl
        '
        Me.GasPriceLbl.AutoSize = True
        Me.GasPriceLbl.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GasPriceLbl.Location = New System.Drawing.Point(161, 267)
        Me.GasPriceLbl.Name = "GasPriceLbl"
        Me.GasPriceLbl.Size = New System.Drawing.Size(118, 18)
        Me.GasPriceLbl.TabIndex = 4
        Me.GasPriceLbl.Text = "Average Gas Price"
        '
        'GasPriceTB
        '
        Me.GasPriceTB.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GasPriceTB.Location = New System.Drawing.Point(164, 288)
        Me.GasPriceTB.Name = "GasPriceTB"
        Me.GasPriceTB.Size = New System.Drawing.Size(112, 26)
        Me.GasPriceTB.TabIndex = 5
        '
        'GasCost
        '
        Me.GasCost.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GasCost.Location = New System.Drawing.Point(164, 379)
        Me.GasCost.Margin = New System.Windows.Forms.Padding(2)
        Me.GasCost.Name = "GasCost"
        Me.GasCost.Size = New System.Drawing.Size(112, 44)
        Me.GasCost.TabIndex = 6
        Me.GasCost.Text = "Total Gas Expense"
        Me.GasCost.UseVisualStyleBackColor = True
        '
        'GasPriceLnk
        '
        Me.GasPriceLnk.AutoSize = True
        Me.GasPriceLnk.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GasPriceLnk.Location = New System.Drawing.Point(179, 327)
        Me.GasPriceLnk.Name = "GasPriceLnk"
        Me.GasPriceLnk.Size = New System.Drawing.Size(87, 17)
        Me.GasPriceLnk.TabIndex = 7
        Me.GasPriceLnk.TabStop = True
        Me.GasPriceLnk.Text = "Find Gas Price"
        '
        'MpgTB
        '
        Me.MpgTB.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MpgTB.Location = New System.Drawing.Point(164, 190)
        Me.MpgTB.Name = "MpgTB"
        Me.MpgTB.Size = New System.Drawing.Size(112, 26)
        Me.MpgTB.TabIndex = 9
        '
        'MpgLbl
        '
        Me.MpgLbl.AutoSize = True
        Me.MpgLbl.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MpgLbl.Location = New System.Drawing.Point(161, 169)
        Me.MpgLbl.Name = "MpgLbl"
        Me.MpgLbl.Size = New System.Drawing.Size(106, 18)
        Me.MpgLbl.TabIndex = 8
        Me.MpgLbl.Text = "Miles Per Gallon"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 434)
        Me.Controls.Add(Me.MpgTB)
        Me.Controls.Add(Me.MpgLbl)
        Me.Controls.Add(Me.GasPriceLnk)
        Me.Controls.Add(Me.GasCost)
        Me.Controls.Add(Me.GasPriceTB)
        Me.Controls.Add(Me.GasPriceLbl)
        Me.Controls.Add(Me.RoundTripCB)
        Me.Controls.Add(Me.MileageTB)
        Me.Controls.Add(Me.MileageLbl)
        Me.Controls.Add(Me.EndBttn)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.Text = "Gas Money Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents EndBttn As Button
    Friend WithEvents MileageLbl As Label
    Friend WithEvents MileageTB As TextBox
    Friend WithEvents RoundTripCB As CheckBox
    Friend WithEvents GasPriceLbl As Label
    Friend WithEvents GasPriceTB As TextBox
    Friend WithEvents GasCost As Button
    Friend WithEvents GasPriceLnk As LinkLabel
    Friend WithEvents MpgTB As TextBox
    Friend WithEvents MpgLbl As Label
End Class
