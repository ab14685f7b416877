<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmDisplay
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
        Me.components = New System.ComponentModel.Container()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnCooking = New System.Windows.Forms.Panel()
        Me.lblCooking10 = New System.Windows.Forms.Label()
        Me.lblCooking09 = New System.Windows.Forms.Label()
        Me.lblCooking08 = New System.Windows.Forms.Label()
        Me.lblCooking07 = New System.Windows.Forms.Label()
        Me.lblCooking06 = New System.Windows.Forms.Label()
        Me.lblCooking05 = New System.Windows.Forms.Label()
        Me.lblCooking04 = New System.Windows.Forms.Label()
        Me.lblCooking03 = New System.Windows.Forms.Label()
        Me.lblCooking02 = New System.Windows.Forms.Label()
        Me.lblCooking01 = New System.Windows.Forms.Label()
        Me.pnReady = New System.Windows.Forms.Panel()
        Me.lblReady10 = New System.Windows.Forms.Label()
        Me.lblReady09 = New System.Windows.Forms.Label()
        Me.lblReady08 = New System.Windows.Forms.Label()
        Me.lblReady07 = New System.Windows.Forms.Label()
        Me.lblReady06 = New System.Windows.Forms.Label()
        Me.lblReady05 = New System.Windows.Forms.Label()
        Me.lblReady04 = New System.Windows.Forms.Label()
        Me.lblReady03 = New System.Windows.Forms.Label()
        Me.lblReady02 = New System.Windows.Forms.Label()
        Me.lblReady01 = New System.Windows.Forms.Label()
        Me.lblCooking = New System.Windows.Forms.Label()
        Me.lblReady = New System.Windows.Forms.Label()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnCooking.SuspendLayout()
        Me.pnReady.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'pnCooking
        '
        Me.pnCooking.Controls.Add(Me.lblCooking10)
        Me.pnCooking.Controls.Add(Me.lblCooking09)
        Me.pnCooking.Controls.Add(Me.lblCooking08)
        Me.pnCooking.Controls.Add(Me.lblCooking07)
        Me.pnCooking.Controls.Add(Me.lblCooking06)
        Me.pnCooking.Controls.Add(Me.lblCooking05)
        Me.pnCooking.Controls.Add(Me.lblCooking04)
        Me.pnCooking.Controls.Add(Me.lblCooking03)
        Me.pnCooking.Controls.Add(Me.lblCooking02)
        Me.pnCooking.Controls.Add(Me.lblCooking01)
        Me.pnCooking.Location = New System.Drawing.Point(5, 55)
        Me.pnCooking.Name = "pnCooking"
        Me.pnCooking.Size = New System.Drawing.Size(500, 625)
        Me.pnCooking.TabIndex = 5
        '
        'lblCooking10
        '
        Me.lblCooking10.BackColor = System.Drawing.Color.Linen
        Me.lblCooking10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking10.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking10.Location = New System.Drawing.Point(3, 563)
        Me.lblCooking10.Name = "lblCooking10"
        Me.lblCooking10.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking10.TabIndex = 9
        Me.lblCooking10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking09
        '
        Me.lblCooking09.BackColor = System.Drawing.Color.Linen
        Me.lblCooking09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking09.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking09.Location = New System.Drawing.Point(3, 501)
        Me.lblCooking09.Name = "lblCooking09"
        Me.lblCooking09.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking09.TabIndex = 8
        Me.lblCooking09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking08
        '
        Me.lblCooking08.BackColor = System.Drawing.Color.Linen
        Me.lblCooking08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking08.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking08.Location = New System.Drawing.Point(3, 439)
        Me.lblCooking08.Name = "lblCooking08"
        Me.lblCooking08.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking08.TabIndex = 7
        Me.lblCooking08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking07
        '
        Me.lblCooking07.BackColor = System.Drawing.Color.Linen
        Me.lblCooking07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking07.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking07.Location = New System.Drawing.Point(3, 377)
        Me.lblCooking07.Name = "lblCooking07"
        Me.lblCooking07.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking07.TabIndex = 6
        Me.lblCooking07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking06
        '
        Me.lblCooking06.BackColor = System.Drawing.Color.Linen
        Me.lblCooking06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking06.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking06.Location = New System.Drawing.Point(3, 315)
        Me.lblCooking06.Name = "lblCooking06"
        Me.lblCooking06.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking06.TabIndex = 5
        Me.lblCooking06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking05
        '
        Me.lblCooking05.BackColor = System.Drawing.Color.Linen
        Me.lblCooking05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking05.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking05.Location = New System.Drawing.Point(3, 253)
        Me.lblCooking05.Name = "lblCooking05"
        Me.lblCooking05.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking05.TabIndex = 4
        Me.lblCooking05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking04
        '
        Me.lblCooking04.BackColor = System.Drawing.Color.Linen
        Me.lblCooking04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking04.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking04.Location = New System.Drawing.Point(3, 191)
        Me.lblCooking04.Name = "lblCooking04"
        Me.lblCooking04.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking04.TabIndex = 3
        Me.lblCooking04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking03
        '
        Me.lblCooking03.BackColor = System.Drawing.Color.Linen
        Me.lblCooking03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking03.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking03.Location = New System.Drawing.Point(3, 129)
        Me.lblCooking03.Name = "lblCooking03"
        Me.lblCooking03.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking03.TabIndex = 2
        Me.lblCooking03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking02
        '
        Me.lblCooking02.BackColor = System.Drawing.Color.Linen
        Me.lblCooking02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking02.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking02.Location = New System.Drawing.Point(3, 67)
        Me.lblCooking02.Name = "lblCooking02"
        Me.lblCooking02.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking02.TabIndex = 1
        Me.lblCooking02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking01
        '
        Me.lblCooking01.BackColor = System.Drawing.Color.Linen
        Me.lblCooking01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCooking01.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking01.Location = New System.Drawing.Point(3, 5)
        Me.lblCooking01.Name = "lblCooking01"
        Me.lblCooking01.Size = New System.Drawing.Size(494, 59)
        Me.lblCooking01.TabIndex = 0
        Me.lblCooking01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnReady
        '
        Me.pnReady.Controls.Add(Me.lblReady10)
        Me.pnReady.Controls.Add(Me.lblReady09)
        Me.pnReady.Controls.Add(Me.lblReady08)
        Me.pnReady.Controls.Add(Me.lblReady07)
        Me.pnReady.Controls.Add(Me.lblReady06)
        Me.pnReady.Controls.Add(Me.lblReady05)
        Me.pnReady.Controls.Add(Me.lblReady04)
        Me.pnReady.Controls.Add(Me.lblReady03)
        Me.pnReady.Controls.Add(Me.lblReady02)
        Me.pnReady.Controls.Add(Me.lblReady01)
        Me.pnReady.Location = New System.Drawing.Point(509, 55)
        Me.pnReady.Name = "pnReady"
        Me.pnReady.Size = New System.Drawing.Size(500, 625)
        Me.pnReady.TabIndex = 53
        '
        'lblReady10
        '
        Me.lblReady10.BackColor = System.Drawing.Color.Ivory
        Me.lblReady10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady10.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady10.Location = New System.Drawing.Point(3, 563)
        Me.lblReady10.Name = "lblReady10"
        Me.lblReady10.Size = New System.Drawing.Size(494, 59)
        Me.lblReady10.TabIndex = 9
        Me.lblReady10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady09
        '
        Me.lblReady09.BackColor = System.Drawing.Color.Ivory
        Me.lblReady09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady09.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady09.Location = New System.Drawing.Point(3, 501)
        Me.lblReady09.Name = "lblReady09"
        Me.lblReady09.Size = New System.Drawing.Size(494, 59)
        Me.lblReady09.TabIndex = 8
        Me.lblReady09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady08
        '
        Me.lblReady08.BackColor = System.Drawing.Color.Ivory
        Me.lblReady08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady08.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady08.Location = New System.Drawing.Point(3, 439)
        Me.lblReady08.Name = "lblReady08"
        Me.lblReady08.Size = New System.Drawing.Size(494, 59)
        Me.lblReady08.TabIndex = 7
        Me.lblReady08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady07
        '
        Me.lblReady07.BackColor = System.Drawing.Color.Ivory
        Me.lblReady07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady07.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady07.Location = New System.Drawing.Point(3, 377)
        Me.lblReady07.Name = "lblReady07"
        Me.lblReady07.Size = New System.Drawing.Size(494, 59)
        Me.lblReady07.TabIndex = 6
        Me.lblReady07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady06
        '
        Me.lblReady06.BackColor = System.Drawing.Color.Ivory
        Me.lblReady06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady06.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady06.Location = New System.Drawing.Point(3, 315)
        Me.lblReady06.Name = "lblReady06"
        Me.lblReady06.Size = New System.Drawing.Size(494, 59)
        Me.lblReady06.TabIndex = 5
        Me.lblReady06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady05
        '
        Me.lblReady05.BackColor = System.Drawing.Color.Ivory
        Me.lblReady05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady05.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady05.Location = New System.Drawing.Point(3, 253)
        Me.lblReady05.Name = "lblReady05"
        Me.lblReady05.Size = New System.Drawing.Size(494, 59)
        Me.lblReady05.TabIndex = 4
        Me.lblReady05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady04
        '
        Me.lblReady04.BackColor = System.Drawing.Color.Ivory
        Me.lblReady04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady04.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady04.Location = New System.Drawing.Point(3, 191)
        Me.lblReady04.Name = "lblReady04"
        Me.lblReady04.Size = New System.Drawing.Size(494, 59)
        Me.lblReady04.TabIndex = 3
        Me.lblReady04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady03
        '
        Me.lblReady03.BackColor = System.Drawing.Color.Ivory
        Me.lblReady03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady03.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady03.Location = New System.Drawing.Point(3, 129)
        Me.lblReady03.Name = "lblReady03"
        Me.lblReady03.Size = New System.Drawing.Size(494, 59)
        Me.lblReady03.TabIndex = 2
        Me.lblReady03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady02
        '
        Me.lblReady02.BackColor = System.Drawing.Color.Ivory
        Me.lblReady02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady02.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady02.Location = New System.Drawing.Point(3, 67)
        Me.lblReady02.Name = "lblReady02"
        Me.lblReady02.Size = New System.Drawing.Size(494, 59)
        Me.lblReady02.TabIndex = 1
        Me.lblReady02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReady01
        '
        Me.lblReady01.BackColor = System.Drawing.Color.Ivory
        Me.lblReady01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReady01.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady01.Location = New System.Drawing.Point(3, 5)
        Me.lblReady01.Name = "lblReady01"
        Me.lblReady01.Size = New System.Drawing.Size(494, 59)
        Me.lblReady01.TabIndex = 0
        Me.lblReady01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCooking
        '
        Me.lblCooking.AutoSize = True
        Me.lblCooking.Font = New System.Drawing.Font("新細明體", 33.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking.Location = New System.Drawing.Point(176, 6)
        Me.lblCooking.Name = "lblCooking"
        Me.lblCooking.Size = New System.Drawing.Size(158, 45)
        Me.lblCooking.TabIndex = 55
        Me.lblCooking.Text = "準備中"
        '
        'lblReady
        '
        Me.lblReady.AutoSize = True
        Me.lblReady.Font = New System.Drawing.Font("新細明體", 33.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady.Location = New System.Drawing.Point(680, 6)
        Me.lblReady.Name = "lblReady"
        Me.lblReady.Size = New System.Drawing.Size(158, 45)
        Me.lblReady.TabIndex = 56
        Me.lblReady.Text = "可取餐"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'fmDisplay
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1014, 728)
        Me.Controls.Add(Me.lblReady)
        Me.Controls.Add(Me.lblCooking)
        Me.Controls.Add(Me.pnReady)
        Me.Controls.Add(Me.pnCooking)
        Me.Font = New System.Drawing.Font("新細明體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = False
        Me.Name = "fmDisplay"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fmDisplay"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnCooking.ResumeLayout(False)
        Me.pnReady.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pnCooking As System.Windows.Forms.Panel
    Friend WithEvents lblCooking10 As System.Windows.Forms.Label
    Friend WithEvents lblCooking09 As System.Windows.Forms.Label
    Friend WithEvents lblCooking08 As System.Windows.Forms.Label
    Friend WithEvents lblCooking07 As System.Windows.Forms.Label
    Friend WithEvents lblCooking06 As System.Windows.Forms.Label
    Friend WithEvents lblCooking05 As System.Windows.Forms.Label
    Friend WithEvents lblCooking04 As System.Windows.Forms.Label
    Friend WithEvents lblCooking03 As System.Windows.Forms.Label
    Friend WithEvents lblCooking02 As System.Windows.Forms.Label
    Friend WithEvents lblCooking01 As System.Windows.Forms.Label
    Friend WithEvents pnReady As System.Windows.Forms.Panel
    Friend WithEvents lblReady10 As System.Windows.Forms.Label
    Friend WithEvents lblReady09 As System.Windows.Forms.Label
    Friend WithEvents lblReady08 As System.Windows.Forms.Label
    Friend WithEvents lblReady07 As System.Windows.Forms.Label
    Friend WithEvents lblReady06 As System.Windows.Forms.Label
    Friend WithEvents lblReady05 As System.Windows.Forms.Label
    Friend WithEvents lblReady04 As System.Windows.Forms.Label
    Friend WithEvents lblReady03 As System.Windows.Forms.Label
    Friend WithEvents lblReady02 As System.Windows.Forms.Label
    Friend WithEvents lblReady01 As System.Windows.Forms.Label
    Friend WithEvents lblCooking As System.Windows.Forms.Label
    Friend WithEvents lblReady As System.Windows.Forms.Label
End Class
