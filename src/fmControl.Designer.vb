<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmControl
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
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnCooking = New System.Windows.Forms.Panel()
        Me.cmdCooking10 = New System.Windows.Forms.Button()
        Me.cmdCooking09 = New System.Windows.Forms.Button()
        Me.cmdCooking08 = New System.Windows.Forms.Button()
        Me.cmdCooking07 = New System.Windows.Forms.Button()
        Me.cmdCooking06 = New System.Windows.Forms.Button()
        Me.cmdCooking05 = New System.Windows.Forms.Button()
        Me.cmdCooking04 = New System.Windows.Forms.Button()
        Me.cmdCooking03 = New System.Windows.Forms.Button()
        Me.cmdCooking02 = New System.Windows.Forms.Button()
        Me.cmdCooking01 = New System.Windows.Forms.Button()
        Me.pnReady = New System.Windows.Forms.Panel()
        Me.cmdReady10 = New System.Windows.Forms.Button()
        Me.cmdReady09 = New System.Windows.Forms.Button()
        Me.cmdReady08 = New System.Windows.Forms.Button()
        Me.cmdReady07 = New System.Windows.Forms.Button()
        Me.cmdReady06 = New System.Windows.Forms.Button()
        Me.cmdReady05 = New System.Windows.Forms.Button()
        Me.cmdReady04 = New System.Windows.Forms.Button()
        Me.cmdReady03 = New System.Windows.Forms.Button()
        Me.cmdReady02 = New System.Windows.Forms.Button()
        Me.cmdReady01 = New System.Windows.Forms.Button()
        Me.pnTake = New System.Windows.Forms.Panel()
        Me.cmdTake10 = New System.Windows.Forms.Button()
        Me.cmdTake09 = New System.Windows.Forms.Button()
        Me.cmdTake08 = New System.Windows.Forms.Button()
        Me.cmdTake07 = New System.Windows.Forms.Button()
        Me.cmdTake06 = New System.Windows.Forms.Button()
        Me.cmdTake05 = New System.Windows.Forms.Button()
        Me.cmdTake04 = New System.Windows.Forms.Button()
        Me.cmdTake03 = New System.Windows.Forms.Button()
        Me.cmdTake02 = New System.Windows.Forms.Button()
        Me.cmdTake01 = New System.Windows.Forms.Button()
        Me.lblCooking = New System.Windows.Forms.Label()
        Me.lblReady = New System.Windows.Forms.Label()
        Me.lblTake = New System.Windows.Forms.Label()
        Me.pnlBottom.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnCooking.SuspendLayout()
        Me.pnReady.SuspendLayout()
        Me.pnTake.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.pnlBottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBottom.Controls.Add(Me.lblMsg)
        Me.pnlBottom.Controls.Add(Me.cmdExit)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 680)
        Me.pnlBottom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1014, 48)
        Me.pnlBottom.TabIndex = 4
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsg.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(4, 4)
        Me.lblMsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(906, 41)
        Me.lblMsg.TabIndex = 12
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(917, 6)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(92, 38)
        Me.cmdExit.TabIndex = 10
        Me.cmdExit.Text = "結束"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'pnCooking
        '
        Me.pnCooking.Controls.Add(Me.cmdCooking10)
        Me.pnCooking.Controls.Add(Me.cmdCooking09)
        Me.pnCooking.Controls.Add(Me.cmdCooking08)
        Me.pnCooking.Controls.Add(Me.cmdCooking07)
        Me.pnCooking.Controls.Add(Me.cmdCooking06)
        Me.pnCooking.Controls.Add(Me.cmdCooking05)
        Me.pnCooking.Controls.Add(Me.cmdCooking04)
        Me.pnCooking.Controls.Add(Me.cmdCooking03)
        Me.pnCooking.Controls.Add(Me.cmdCooking02)
        Me.pnCooking.Controls.Add(Me.cmdCooking01)
        Me.pnCooking.Location = New System.Drawing.Point(5, 55)
        Me.pnCooking.Name = "pnCooking"
        Me.pnCooking.Size = New System.Drawing.Size(332, 625)
        Me.pnCooking.TabIndex = 5
        '
        'cmdCooking10
        '
        Me.cmdCooking10.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking10.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking10.Location = New System.Drawing.Point(3, 563)
        Me.cmdCooking10.Name = "cmdCooking10"
        Me.cmdCooking10.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking10.TabIndex = 9
        Me.cmdCooking10.UseVisualStyleBackColor = False
        '
        'cmdCooking09
        '
        Me.cmdCooking09.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking09.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking09.Location = New System.Drawing.Point(3, 501)
        Me.cmdCooking09.Name = "cmdCooking09"
        Me.cmdCooking09.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking09.TabIndex = 8
        Me.cmdCooking09.UseVisualStyleBackColor = False
        '
        'cmdCooking08
        '
        Me.cmdCooking08.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking08.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking08.Location = New System.Drawing.Point(3, 439)
        Me.cmdCooking08.Name = "cmdCooking08"
        Me.cmdCooking08.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking08.TabIndex = 7
        Me.cmdCooking08.UseVisualStyleBackColor = False
        '
        'cmdCooking07
        '
        Me.cmdCooking07.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking07.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking07.Location = New System.Drawing.Point(3, 377)
        Me.cmdCooking07.Name = "cmdCooking07"
        Me.cmdCooking07.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking07.TabIndex = 6
        Me.cmdCooking07.UseVisualStyleBackColor = False
        '
        'cmdCooking06
        '
        Me.cmdCooking06.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking06.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking06.Location = New System.Drawing.Point(3, 315)
        Me.cmdCooking06.Name = "cmdCooking06"
        Me.cmdCooking06.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking06.TabIndex = 5
        Me.cmdCooking06.UseVisualStyleBackColor = False
        '
        'cmdCooking05
        '
        Me.cmdCooking05.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking05.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking05.Location = New System.Drawing.Point(3, 253)
        Me.cmdCooking05.Name = "cmdCooking05"
        Me.cmdCooking05.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking05.TabIndex = 4
        Me.cmdCooking05.UseVisualStyleBackColor = False
        '
        'cmdCooking04
        '
        Me.cmdCooking04.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking04.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking04.Location = New System.Drawing.Point(3, 191)
        Me.cmdCooking04.Name = "cmdCooking04"
        Me.cmdCooking04.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking04.TabIndex = 3
        Me.cmdCooking04.UseVisualStyleBackColor = False
        '
        'cmdCooking03
        '
        Me.cmdCooking03.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking03.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking03.Location = New System.Drawing.Point(3, 129)
        Me.cmdCooking03.Name = "cmdCooking03"
        Me.cmdCooking03.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking03.TabIndex = 2
        Me.cmdCooking03.UseVisualStyleBackColor = False
        '
        'cmdCooking02
        '
        Me.cmdCooking02.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking02.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking02.Location = New System.Drawing.Point(3, 67)
        Me.cmdCooking02.Name = "cmdCooking02"
        Me.cmdCooking02.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking02.TabIndex = 1
        Me.cmdCooking02.UseVisualStyleBackColor = False
        '
        'cmdCooking01
        '
        Me.cmdCooking01.BackColor = System.Drawing.Color.Linen
        Me.cmdCooking01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCooking01.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCooking01.Location = New System.Drawing.Point(3, 5)
        Me.cmdCooking01.Name = "cmdCooking01"
        Me.cmdCooking01.Size = New System.Drawing.Size(326, 59)
        Me.cmdCooking01.TabIndex = 0
        Me.cmdCooking01.UseVisualStyleBackColor = False
        '
        'pnReady
        '
        Me.pnReady.Controls.Add(Me.cmdReady10)
        Me.pnReady.Controls.Add(Me.cmdReady09)
        Me.pnReady.Controls.Add(Me.cmdReady08)
        Me.pnReady.Controls.Add(Me.cmdReady07)
        Me.pnReady.Controls.Add(Me.cmdReady06)
        Me.pnReady.Controls.Add(Me.cmdReady05)
        Me.pnReady.Controls.Add(Me.cmdReady04)
        Me.pnReady.Controls.Add(Me.cmdReady03)
        Me.pnReady.Controls.Add(Me.cmdReady02)
        Me.pnReady.Controls.Add(Me.cmdReady01)
        Me.pnReady.Location = New System.Drawing.Point(341, 55)
        Me.pnReady.Name = "pnReady"
        Me.pnReady.Size = New System.Drawing.Size(332, 625)
        Me.pnReady.TabIndex = 53
        '
        'cmdReady10
        '
        Me.cmdReady10.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady10.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady10.Location = New System.Drawing.Point(3, 563)
        Me.cmdReady10.Name = "cmdReady10"
        Me.cmdReady10.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady10.TabIndex = 10
        Me.cmdReady10.Tag = "可取餐"
        Me.cmdReady10.UseVisualStyleBackColor = False
        '
        'cmdReady09
        '
        Me.cmdReady09.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady09.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady09.Location = New System.Drawing.Point(3, 501)
        Me.cmdReady09.Name = "cmdReady09"
        Me.cmdReady09.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady09.TabIndex = 9
        Me.cmdReady09.Tag = "可取餐"
        Me.cmdReady09.UseVisualStyleBackColor = False
        '
        'cmdReady08
        '
        Me.cmdReady08.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady08.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady08.Location = New System.Drawing.Point(3, 439)
        Me.cmdReady08.Name = "cmdReady08"
        Me.cmdReady08.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady08.TabIndex = 8
        Me.cmdReady08.Tag = "可取餐"
        Me.cmdReady08.UseVisualStyleBackColor = False
        '
        'cmdReady07
        '
        Me.cmdReady07.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady07.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady07.Location = New System.Drawing.Point(3, 377)
        Me.cmdReady07.Name = "cmdReady07"
        Me.cmdReady07.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady07.TabIndex = 7
        Me.cmdReady07.Tag = "可取餐"
        Me.cmdReady07.UseVisualStyleBackColor = False
        '
        'cmdReady06
        '
        Me.cmdReady06.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady06.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady06.Location = New System.Drawing.Point(3, 315)
        Me.cmdReady06.Name = "cmdReady06"
        Me.cmdReady06.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady06.TabIndex = 6
        Me.cmdReady06.Tag = "可取餐"
        Me.cmdReady06.UseVisualStyleBackColor = False
        '
        'cmdReady05
        '
        Me.cmdReady05.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady05.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady05.Location = New System.Drawing.Point(3, 253)
        Me.cmdReady05.Name = "cmdReady05"
        Me.cmdReady05.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady05.TabIndex = 5
        Me.cmdReady05.Tag = "可取餐"
        Me.cmdReady05.UseVisualStyleBackColor = False
        '
        'cmdReady04
        '
        Me.cmdReady04.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady04.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady04.Location = New System.Drawing.Point(3, 191)
        Me.cmdReady04.Name = "cmdReady04"
        Me.cmdReady04.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady04.TabIndex = 4
        Me.cmdReady04.Tag = "可取餐"
        Me.cmdReady04.UseVisualStyleBackColor = False
        '
        'cmdReady03
        '
        Me.cmdReady03.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady03.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady03.Location = New System.Drawing.Point(3, 129)
        Me.cmdReady03.Name = "cmdReady03"
        Me.cmdReady03.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady03.TabIndex = 3
        Me.cmdReady03.Tag = "可取餐"
        Me.cmdReady03.UseVisualStyleBackColor = False
        '
        'cmdReady02
        '
        Me.cmdReady02.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady02.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady02.Location = New System.Drawing.Point(3, 67)
        Me.cmdReady02.Name = "cmdReady02"
        Me.cmdReady02.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady02.TabIndex = 2
        Me.cmdReady02.Tag = "可取餐"
        Me.cmdReady02.UseVisualStyleBackColor = False
        '
        'cmdReady01
        '
        Me.cmdReady01.BackColor = System.Drawing.Color.Ivory
        Me.cmdReady01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdReady01.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReady01.Location = New System.Drawing.Point(3, 5)
        Me.cmdReady01.Name = "cmdReady01"
        Me.cmdReady01.Size = New System.Drawing.Size(326, 59)
        Me.cmdReady01.TabIndex = 1
        Me.cmdReady01.Tag = "可取餐"
        Me.cmdReady01.UseVisualStyleBackColor = False
        '
        'pnTake
        '
        Me.pnTake.Controls.Add(Me.cmdTake10)
        Me.pnTake.Controls.Add(Me.cmdTake09)
        Me.pnTake.Controls.Add(Me.cmdTake08)
        Me.pnTake.Controls.Add(Me.cmdTake07)
        Me.pnTake.Controls.Add(Me.cmdTake06)
        Me.pnTake.Controls.Add(Me.cmdTake05)
        Me.pnTake.Controls.Add(Me.cmdTake04)
        Me.pnTake.Controls.Add(Me.cmdTake03)
        Me.pnTake.Controls.Add(Me.cmdTake02)
        Me.pnTake.Controls.Add(Me.cmdTake01)
        Me.pnTake.Location = New System.Drawing.Point(677, 55)
        Me.pnTake.Name = "pnTake"
        Me.pnTake.Size = New System.Drawing.Size(332, 625)
        Me.pnTake.TabIndex = 54
        '
        'cmdTake10
        '
        Me.cmdTake10.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake10.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake10.Location = New System.Drawing.Point(3, 563)
        Me.cmdTake10.Name = "cmdTake10"
        Me.cmdTake10.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake10.TabIndex = 10
        Me.cmdTake10.Tag = "已取餐"
        Me.cmdTake10.UseVisualStyleBackColor = False
        '
        'cmdTake09
        '
        Me.cmdTake09.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake09.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake09.Location = New System.Drawing.Point(3, 501)
        Me.cmdTake09.Name = "cmdTake09"
        Me.cmdTake09.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake09.TabIndex = 9
        Me.cmdTake09.Tag = "已取餐"
        Me.cmdTake09.UseVisualStyleBackColor = False
        '
        'cmdTake08
        '
        Me.cmdTake08.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake08.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake08.Location = New System.Drawing.Point(3, 439)
        Me.cmdTake08.Name = "cmdTake08"
        Me.cmdTake08.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake08.TabIndex = 8
        Me.cmdTake08.Tag = "已取餐"
        Me.cmdTake08.UseVisualStyleBackColor = False
        '
        'cmdTake07
        '
        Me.cmdTake07.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake07.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake07.Location = New System.Drawing.Point(3, 377)
        Me.cmdTake07.Name = "cmdTake07"
        Me.cmdTake07.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake07.TabIndex = 7
        Me.cmdTake07.Tag = "已取餐"
        Me.cmdTake07.UseVisualStyleBackColor = False
        '
        'cmdTake06
        '
        Me.cmdTake06.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake06.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake06.Location = New System.Drawing.Point(3, 315)
        Me.cmdTake06.Name = "cmdTake06"
        Me.cmdTake06.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake06.TabIndex = 6
        Me.cmdTake06.Tag = "已取餐"
        Me.cmdTake06.UseVisualStyleBackColor = False
        '
        'cmdTake05
        '
        Me.cmdTake05.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake05.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake05.Location = New System.Drawing.Point(3, 253)
        Me.cmdTake05.Name = "cmdTake05"
        Me.cmdTake05.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake05.TabIndex = 5
        Me.cmdTake05.Tag = "已取餐"
        Me.cmdTake05.UseVisualStyleBackColor = False
        '
        'cmdTake04
        '
        Me.cmdTake04.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake04.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake04.Location = New System.Drawing.Point(3, 191)
        Me.cmdTake04.Name = "cmdTake04"
        Me.cmdTake04.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake04.TabIndex = 4
        Me.cmdTake04.Tag = "已取餐"
        Me.cmdTake04.UseVisualStyleBackColor = False
        '
        'cmdTake03
        '
        Me.cmdTake03.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake03.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake03.Location = New System.Drawing.Point(3, 129)
        Me.cmdTake03.Name = "cmdTake03"
        Me.cmdTake03.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake03.TabIndex = 3
        Me.cmdTake03.Tag = "已取餐"
        Me.cmdTake03.UseVisualStyleBackColor = False
        '
        'cmdTake02
        '
        Me.cmdTake02.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake02.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake02.Location = New System.Drawing.Point(3, 67)
        Me.cmdTake02.Name = "cmdTake02"
        Me.cmdTake02.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake02.TabIndex = 2
        Me.cmdTake02.Tag = "已取餐"
        Me.cmdTake02.UseVisualStyleBackColor = False
        '
        'cmdTake01
        '
        Me.cmdTake01.BackColor = System.Drawing.Color.Honeydew
        Me.cmdTake01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTake01.Font = New System.Drawing.Font("新細明體", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdTake01.Location = New System.Drawing.Point(3, 5)
        Me.cmdTake01.Name = "cmdTake01"
        Me.cmdTake01.Size = New System.Drawing.Size(326, 59)
        Me.cmdTake01.TabIndex = 1
        Me.cmdTake01.Tag = "已取餐"
        Me.cmdTake01.UseVisualStyleBackColor = False
        '
        'lblCooking
        '
        Me.lblCooking.AutoSize = True
        Me.lblCooking.Font = New System.Drawing.Font("新細明體", 33.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCooking.Location = New System.Drawing.Point(92, 6)
        Me.lblCooking.Name = "lblCooking"
        Me.lblCooking.Size = New System.Drawing.Size(158, 45)
        Me.lblCooking.TabIndex = 55
        Me.lblCooking.Text = "準備中"
        '
        'lblReady
        '
        Me.lblReady.AutoSize = True
        Me.lblReady.Font = New System.Drawing.Font("新細明體", 33.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblReady.Location = New System.Drawing.Point(428, 6)
        Me.lblReady.Name = "lblReady"
        Me.lblReady.Size = New System.Drawing.Size(158, 45)
        Me.lblReady.TabIndex = 56
        Me.lblReady.Text = "可取餐"
        '
        'lblTake
        '
        Me.lblTake.AutoSize = True
        Me.lblTake.Font = New System.Drawing.Font("新細明體", 33.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTake.Location = New System.Drawing.Point(764, 6)
        Me.lblTake.Name = "lblTake"
        Me.lblTake.Size = New System.Drawing.Size(158, 45)
        Me.lblTake.TabIndex = 57
        Me.lblTake.Text = "已取餐"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'fmControl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1014, 728)
        Me.Controls.Add(Me.lblTake)
        Me.Controls.Add(Me.lblReady)
        Me.Controls.Add(Me.lblCooking)
        Me.Controls.Add(Me.pnTake)
        Me.Controls.Add(Me.pnReady)
        Me.Controls.Add(Me.pnCooking)
        Me.Controls.Add(Me.pnlBottom)
        Me.Font = New System.Drawing.Font("新細明體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = False
        Me.Name = "fmControl"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fmControl"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnCooking.ResumeLayout(False)
        Me.pnReady.ResumeLayout(False)
        Me.pnTake.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pnCooking As System.Windows.Forms.Panel
    Friend WithEvents cmdCooking10 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking09 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking08 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking07 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking06 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking05 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking04 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking03 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking02 As System.Windows.Forms.Button
    Friend WithEvents cmdCooking01 As System.Windows.Forms.Button
    Friend WithEvents pnReady As System.Windows.Forms.Panel
    Friend WithEvents cmdReady10 As System.Windows.Forms.Button
    Friend WithEvents cmdReady09 As System.Windows.Forms.Button
    Friend WithEvents cmdReady08 As System.Windows.Forms.Button
    Friend WithEvents cmdReady07 As System.Windows.Forms.Button
    Friend WithEvents cmdReady06 As System.Windows.Forms.Button
    Friend WithEvents cmdReady05 As System.Windows.Forms.Button
    Friend WithEvents cmdReady04 As System.Windows.Forms.Button
    Friend WithEvents cmdReady03 As System.Windows.Forms.Button
    Friend WithEvents cmdReady02 As System.Windows.Forms.Button
    Friend WithEvents cmdReady01 As System.Windows.Forms.Button
    Friend WithEvents pnTake As System.Windows.Forms.Panel
    Friend WithEvents cmdTake10 As System.Windows.Forms.Button
    Friend WithEvents cmdTake09 As System.Windows.Forms.Button
    Friend WithEvents cmdTake08 As System.Windows.Forms.Button
    Friend WithEvents cmdTake07 As System.Windows.Forms.Button
    Friend WithEvents cmdTake06 As System.Windows.Forms.Button
    Friend WithEvents cmdTake05 As System.Windows.Forms.Button
    Friend WithEvents cmdTake04 As System.Windows.Forms.Button
    Friend WithEvents cmdTake03 As System.Windows.Forms.Button
    Friend WithEvents cmdTake02 As System.Windows.Forms.Button
    Friend WithEvents cmdTake01 As System.Windows.Forms.Button
    Friend WithEvents lblCooking As System.Windows.Forms.Label
    Friend WithEvents lblReady As System.Windows.Forms.Label
    Friend WithEvents lblTake As System.Windows.Forms.Label
End Class
