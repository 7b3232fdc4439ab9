<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BriroNiaSoundboard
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
        Me.btnApplause = New System.Windows.Forms.Button()
        Me.SoundBoard = New System.Windows.Forms.TextBox()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnClockTick2 = New System.Windows.Forms.Button()
        Me.btnTYCA = New System.Windows.Forms.Button()
        Me.btnSeeYouInHell = New System.Windows.Forms.Button()
        Me.btnCricket = New System.Windows.Forms.Button()
        Me.btnBell = New System.Windows.Forms.Button()
        Me.btnBuzzer = New System.Windows.Forms.Button()
        Me.Foghorn = New System.Windows.Forms.Button()
        Me.btnCoins = New System.Windows.Forms.Button()
        Me.btnJeopardy = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnApplause
        '
        Me.btnApplause.Location = New System.Drawing.Point(33, 110)
        Me.btnApplause.Name = "btnApplause"
        Me.btnApplause.Size = New System.Drawing.Size(100, 50)
        Me.btnApplause.TabIndex = 0
        Me.btnApplause.Text = "Applause"
        Me.btnApplause.UseVisualStyleBackColor = True
        '
        'SoundBoard
        '
        Me.SoundBoard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundBoard.Location = New System.Drawing.Point(33, 34)
        Me.SoundBoard.Multiline = True
        Me.SoundBoard.Name = "SoundBoard"
        Me.SoundBoard.Size = New System.Drawing.Size(206, 70)
        Me.SoundBoard.TabIndex = 1
        Me.SoundBoard.Text = "BriroNia Soundboard"
        Me.SoundBoard.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnQuit
        '
        Me.btnQuit.Location = New System.Drawing.Point(139, 528)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(100, 50)
        Me.btnQuit.TabIndex = 2
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(33, 528)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(100, 50)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnClockTick2
        '
        Me.btnClockTick2.Location = New System.Drawing.Point(139, 166)
        Me.btnClockTick2.Name = "btnClockTick2"
        Me.btnClockTick2.Size = New System.Drawing.Size(100, 50)
        Me.btnClockTick2.TabIndex = 4
        Me.btnClockTick2.Text = "Clock"
        Me.btnClockTick2.UseVisualStyleBackColor = True
        '
        'btnTYCA
        '
        Me.btnTYCA.Location = New System.Drawing.Point(33, 423)
        Me.btnTYCA.Name = "btnTYCA"
        Me.btnTYCA.Size = New System.Drawing.Size(100, 55)
        Me.btnTYCA.TabIndex = 5
        Me.btnTYCA.Text = "TYCA"
        Me.btnTYCA.UseVisualStyleBackColor = True
        '
        'btnSeeYouInHell
        '
        Me.btnSeeYouInHell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeeYouInHell.Location = New System.Drawing.Point(139, 423)
        Me.btnSeeYouInHell.Name = "btnSeeYouInHell"
        Me.btnSeeYouInHell.Size = New System.Drawing.Size(100, 55)
        Me.btnSeeYouInHell.TabIndex = 6
        Me.btnSeeYouInHell.Text = "See You  In Hell"
        Me.btnSeeYouInHell.UseVisualStyleBackColor = True
        '
        'btnCricket
        '
        Me.btnCricket.Location = New System.Drawing.Point(139, 110)
        Me.btnCricket.Name = "btnCricket"
        Me.btnCricket.Size = New System.Drawing.Size(100, 50)
        Me.btnCricket.TabIndex = 7
        Me.btnCricket.Text = "Cricket"
        Me.btnCricket.UseVisualStyleBackColor = True
        '
        'btnBell
        '
        Me.btnBell.Location = New System.Drawing.Point(33, 166)
        Me.btnBell.Name = "btnBell"
        Me.btnBell.Size = New System.Drawing.Size(100, 50)
        Me.btnBell.TabIndex = 8
        Me.btnBell.Text = "Bell"
        Me.btnBell.UseVisualStyleBackColor = True
        '
        'btnBuzzer
        '
        Me.btnBuzzer.Location = New System.Drawing.Point(33, 222)
        Me.btnBuzzer.Name = "btnBuzzer"
        Me.btnBuzzer.Size = New System.Drawing.Size(100, 50)
        Me.btnBuzzer.TabIndex = 9
        Me.btnBuzzer.Text = "Buzzer"
        Me.btnBuzzer.UseVisualStyleBackColor = True
        '
        'Foghorn
        '
        Me.Foghorn.Location = New System.Drawing.Point(139, 222)
        Me.Foghorn.Name = "Foghorn"
        Me.Foghorn.Size = New System.Drawing.Size(100, 50)
        Me.Foghorn.TabIndex = 10
        Me.Foghorn.Text = "Foghorn"
        Me.Foghorn.UseVisualStyleBackColor = True
        '
        'btnCoins
        '
        Me.btnCoins.Location = New System.Drawing.Point(33, 278)
        Me.btnCoins.Name = "btnCoins"
        Me.btnCoins.Size = New System.Drawing.Size(100, 50)
        Me.btnCoins.TabIndex = 11
        Me.btnCoins.Text = "Coins"
        Me.btnCoins.UseVisualStyleBackColor = True
        '
        'btnJeopardy
        '
        Me.btnJeopardy.Location = New System.Drawing.Point(139, 278)
        Me.btnJeopardy.Name = "btnJeopardy"
        Me.btnJeopardy.Size = New System.Drawing.Size(100, 50)
        Me.btnJeopardy.TabIndex = 12
        Me.btnJeopardy.Text = "Jeopardy"
        Me.btnJeopardy.UseVisualStyleBackColor = True
        '
        'BriroNiaSoundboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(258, 607)
        Me.Controls.Add(Me.btnJeopardy)
        Me.Controls.Add(Me.btnCoins)
        Me.Controls.Add(Me.Foghorn)
        Me.Controls.Add(Me.btnBuzzer)
        Me.Controls.Add(Me.btnBell)
        Me.Controls.Add(Me.btnCricket)
        Me.Controls.Add(Me.btnSeeYouInHell)
        Me.Controls.Add(Me.btnTYCA)
        Me.Controls.Add(Me.btnClockTick2)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.SoundBoard)
        Me.Controls.Add(Me.btnApplause)
        Me.Name = "BriroNiaSoundboard"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnApplause As System.Windows.Forms.Button
    Friend WithEvents SoundBoard As System.Windows.Forms.TextBox
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnClockTick2 As System.Windows.Forms.Button
    Friend WithEvents btnTYCA As System.Windows.Forms.Button
    Friend WithEvents btnSeeYouInHell As System.Windows.Forms.Button
    Friend WithEvents btnCricket As System.Windows.Forms.Button
    Friend WithEvents btnBell As System.Windows.Forms.Button
    Friend WithEvents btnBuzzer As System.Windows.Forms.Button
    Friend WithEvents Foghorn As System.Windows.Forms.Button
    Friend WithEvents btnCoins As System.Windows.Forms.Button
    Friend WithEvents btnJeopardy As System.Windows.Forms.Button

End Class
