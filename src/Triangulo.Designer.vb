<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Triangulo
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Triangulo))
        Me.txtSideA = New System.Windows.Forms.TextBox
        Me.txtSideB = New System.Windows.Forms.TextBox
        Me.txtSideC = New System.Windows.Forms.TextBox
        Me.txtAngleA = New System.Windows.Forms.TextBox
        Me.txtAngleB = New System.Windows.Forms.TextBox
        Me.txtAngleC = New System.Windows.Forms.TextBox
        Me.lblSideA = New System.Windows.Forms.Label
        Me.lblSideB = New System.Windows.Forms.Label
        Me.lblSideC = New System.Windows.Forms.Label
        Me.lblAngleA = New System.Windows.Forms.Label
        Me.lblAngleB = New System.Windows.Forms.Label
        Me.lblAngleC = New System.Windows.Forms.Label
        Me.lblIncircle = New System.Windows.Forms.Label
        Me.lblCircumcircle = New System.Windows.Forms.Label
        Me.lblArea = New System.Windows.Forms.Label
        Me.txtArea = New System.Windows.Forms.TextBox
        Me.txtCircumcircle = New System.Windows.Forms.TextBox
        Me.txtIncircle = New System.Windows.Forms.TextBox
        Me.fraInput = New System.Windows.Forms.GroupBox
        Me.fraTriangle = New System.Windows.Forms.GroupBox
        Me.optASA = New System.Windows.Forms.RadioButton
        Me.optSAS = New System.Windows.Forms.RadioButton
        Me.optSSS = New System.Windows.Forms.RadioButton
        Me.cmdCalculate = New System.Windows.Forms.Button
        Me.cmdReset = New System.Windows.Forms.Button
        Me.fraPosition = New System.Windows.Forms.GroupBox
        Me.optCAB = New System.Windows.Forms.RadioButton
        Me.optBCA = New System.Windows.Forms.RadioButton
        Me.optABC = New System.Windows.Forms.RadioButton
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.リセットRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.fraInput.SuspendLayout()
        Me.fraTriangle.SuspendLayout()
        Me.fraPosition.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtSideA
        '
        Me.txtSideA.Location = New System.Drawing.Point(37, 18)
        Me.txtSideA.Name = "txtSideA"
        Me.txtSideA.Size = New System.Drawing.Size(95, 19)
        Me.txtSideA.TabIndex = 1
        Me.txtSideA.Text = "0"
        Me.txtSideA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSideB
        '
        Me.txtSideB.Location = New System.Drawing.Point(169, 18)
        Me.txtSideB.Name = "txtSideB"
        Me.txtSideB.Size = New System.Drawing.Size(95, 19)
        Me.txtSideB.TabIndex = 2
        Me.txtSideB.Text = "0"
        Me.txtSideB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSideC
        '
        Me.txtSideC.Location = New System.Drawing.Point(301, 18)
        Me.txtSideC.Name = "txtSideC"
        Me.txtSideC.Size = New System.Drawing.Size(95, 19)
        Me.txtSideC.TabIndex = 3
        Me.txtSideC.Text = "0"
        Me.txtSideC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAngleA
        '
        Me.txtAngleA.Location = New System.Drawing.Point(37, 43)
        Me.txtAngleA.Name = "txtAngleA"
        Me.txtAngleA.Size = New System.Drawing.Size(95, 19)
        Me.txtAngleA.TabIndex = 4
        Me.txtAngleA.Text = "0"
        Me.txtAngleA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAngleB
        '
        Me.txtAngleB.Location = New System.Drawing.Point(169, 43)
        Me.txtAngleB.Name = "txtAngleB"
        Me.txtAngleB.Size = New System.Drawing.Size(95, 19)
        Me.txtAngleB.TabIndex = 5
        Me.txtAngleB.Text = "0"
        Me.txtAngleB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAngleC
        '
        Me.txtAngleC.Location = New System.Drawing.Point(301, 43)
        Me.txtAngleC.Name = "txtAngleC"
        Me.txtAngleC.Size = New System.Drawing.Size(95, 19)
        Me.txtAngleC.TabIndex = 6
        Me.txtAngleC.Text = "0"
        Me.txtAngleC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSideA
        '
        Me.lblSideA.AutoSize = True
        Me.lblSideA.Location = New System.Drawing.Point(20, 21)
        Me.lblSideA.Name = "lblSideA"
        Me.lblSideA.Size = New System.Drawing.Size(11, 12)
        Me.lblSideA.TabIndex = 7
        Me.lblSideA.Text = "a"
        '
        'lblSideB
        '
        Me.lblSideB.AutoSize = True
        Me.lblSideB.Location = New System.Drawing.Point(152, 21)
        Me.lblSideB.Name = "lblSideB"
        Me.lblSideB.Size = New System.Drawing.Size(11, 12)
        Me.lblSideB.TabIndex = 8
        Me.lblSideB.Text = "b"
        '
        'lblSideC
        '
        Me.lblSideC.AutoSize = True
        Me.lblSideC.Location = New System.Drawing.Point(284, 21)
        Me.lblSideC.Name = "lblSideC"
        Me.lblSideC.Size = New System.Drawing.Size(11, 12)
        Me.lblSideC.TabIndex = 9
        Me.lblSideC.Text = "c"
        '
        'lblAngleA
        '
        Me.lblAngleA.AutoSize = True
        Me.lblAngleA.Location = New System.Drawing.Point(6, 46)
        Me.lblAngleA.Name = "lblAngleA"
        Me.lblAngleA.Size = New System.Drawing.Size(25, 12)
        Me.lblAngleA.TabIndex = 10
        Me.lblAngleA.Text = "∠A"
        '
        'lblAngleB
        '
        Me.lblAngleB.AutoSize = True
        Me.lblAngleB.Location = New System.Drawing.Point(138, 46)
        Me.lblAngleB.Name = "lblAngleB"
        Me.lblAngleB.Size = New System.Drawing.Size(25, 12)
        Me.lblAngleB.TabIndex = 11
        Me.lblAngleB.Text = "∠B"
        '
        'lblAngleC
        '
        Me.lblAngleC.AutoSize = True
        Me.lblAngleC.Location = New System.Drawing.Point(270, 46)
        Me.lblAngleC.Name = "lblAngleC"
        Me.lblAngleC.Size = New System.Drawing.Size(25, 12)
        Me.lblAngleC.TabIndex = 12
        Me.lblAngleC.Text = "∠C"
        '
        'lblIncircle
        '
        Me.lblIncircle.AutoSize = True
        Me.lblIncircle.Location = New System.Drawing.Point(286, 71)
        Me.lblIncircle.Name = "lblIncircle"
        Me.lblIncircle.Size = New System.Drawing.Size(9, 12)
        Me.lblIncircle.TabIndex = 13
        Me.lblIncircle.Text = "r"
        '
        'lblCircumcircle
        '
        Me.lblCircumcircle.AutoSize = True
        Me.lblCircumcircle.Location = New System.Drawing.Point(148, 71)
        Me.lblCircumcircle.Name = "lblCircumcircle"
        Me.lblCircumcircle.Size = New System.Drawing.Size(13, 12)
        Me.lblCircumcircle.TabIndex = 14
        Me.lblCircumcircle.Text = "R"
        '
        'lblArea
        '
        Me.lblArea.AutoSize = True
        Me.lblArea.Location = New System.Drawing.Point(19, 71)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(12, 12)
        Me.lblArea.TabIndex = 15
        Me.lblArea.Text = "S"
        '
        'txtArea
        '
        Me.txtArea.Location = New System.Drawing.Point(37, 68)
        Me.txtArea.Name = "txtArea"
        Me.txtArea.ReadOnly = True
        Me.txtArea.Size = New System.Drawing.Size(95, 19)
        Me.txtArea.TabIndex = 7
        Me.txtArea.Text = "0"
        Me.txtArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.txtArea, "三角形の面積")
        '
        'txtCircumcircle
        '
        Me.txtCircumcircle.Location = New System.Drawing.Point(169, 68)
        Me.txtCircumcircle.Name = "txtCircumcircle"
        Me.txtCircumcircle.ReadOnly = True
        Me.txtCircumcircle.Size = New System.Drawing.Size(95, 19)
        Me.txtCircumcircle.TabIndex = 8
        Me.txtCircumcircle.Text = "0"
        Me.txtCircumcircle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.txtCircumcircle, "外接円の半径")
        '
        'txtIncircle
        '
        Me.txtIncircle.Location = New System.Drawing.Point(301, 68)
        Me.txtIncircle.Name = "txtIncircle"
        Me.txtIncircle.ReadOnly = True
        Me.txtIncircle.Size = New System.Drawing.Size(95, 19)
        Me.txtIncircle.TabIndex = 9
        Me.txtIncircle.Text = "0"
        Me.txtIncircle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.txtIncircle, "内接円の半径")
        '
        'fraInput
        '
        Me.fraInput.Controls.Add(Me.txtSideA)
        Me.fraInput.Controls.Add(Me.txtIncircle)
        Me.fraInput.Controls.Add(Me.lblSideA)
        Me.fraInput.Controls.Add(Me.txtCircumcircle)
        Me.fraInput.Controls.Add(Me.lblAngleA)
        Me.fraInput.Controls.Add(Me.txtArea)
        Me.fraInput.Controls.Add(Me.lblSideC)
        Me.fraInput.Controls.Add(Me.txtAngleC)
        Me.fraInput.Controls.Add(Me.txtSideB)
        Me.fraInput.Controls.Add(Me.lblSideB)
        Me.fraInput.Controls.Add(Me.txtSideC)
        Me.fraInput.Controls.Add(Me.lblAngleB)
        Me.fraInput.Controls.Add(Me.lblArea)
        Me.fraInput.Controls.Add(Me.txtAngleB)
        Me.fraInput.Controls.Add(Me.txtAngleA)
        Me.fraInput.Controls.Add(Me.lblIncircle)
        Me.fraInput.Controls.Add(Me.lblCircumcircle)
        Me.fraInput.Controls.Add(Me.lblAngleC)
        Me.fraInput.Location = New System.Drawing.Point(12, 36)
        Me.fraInput.Name = "fraInput"
        Me.fraInput.Size = New System.Drawing.Size(402, 93)
        Me.fraInput.TabIndex = 19
        Me.fraInput.TabStop = False
        Me.fraInput.Text = "辺や角度の情報"
        Me.ToolTip.SetToolTip(Me.fraInput, "白くなっている部分に分かっている" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "情" & _
                "報を入力して下さい")
        '
        'fraTriangle
        '
        Me.fraTriangle.Controls.Add(Me.optASA)
        Me.fraTriangle.Controls.Add(Me.optSAS)
        Me.fraTriangle.Controls.Add(Me.optSSS)
        Me.fraTriangle.Location = New System.Drawing.Point(12, 135)
        Me.fraTriangle.Name = "fraTriangle"
        Me.fraTriangle.Size = New System.Drawing.Size(402, 40)
        Me.fraTriangle.TabIndex = 20
        Me.fraTriangle.TabStop = False
        Me.fraTriangle.Text = "三角形の種類"
        Me.ToolTip.SetToolTip(Me.fraTriangle, "分かっているの情報から" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "三角形の種類" & _
                "を決めます")
        '
        'optASA
        '
        Me.optASA.AutoSize = True
        Me.optASA.Location = New System.Drawing.Point(301, 18)
        Me.optASA.Name = "optASA"
        Me.optASA.Size = New System.Drawing.Size(84, 16)
        Me.optASA.TabIndex = 12
        Me.optASA.Text = "二角夾辺型"
        Me.ToolTip.SetToolTip(Me.optASA, "三角形のうち二角とその間の一辺が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分かっている時にこれを選択します")
        Me.optASA.UseVisualStyleBackColor = True
        '
        'optSAS
        '
        Me.optSAS.AutoSize = True
        Me.optSAS.Location = New System.Drawing.Point(159, 18)
        Me.optSAS.Name = "optSAS"
        Me.optSAS.Size = New System.Drawing.Size(84, 16)
        Me.optSAS.TabIndex = 11
        Me.optSAS.Text = "二辺夾角型"
        Me.ToolTip.SetToolTip(Me.optSAS, "三角形のうち二辺とその間の一角が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分かっているときにこれを選択します")
        Me.optSAS.UseVisualStyleBackColor = True
        '
        'optSSS
        '
        Me.optSSS.AutoSize = True
        Me.optSSS.Checked = True
        Me.optSSS.Location = New System.Drawing.Point(37, 18)
        Me.optSSS.Name = "optSSS"
        Me.optSSS.Size = New System.Drawing.Size(60, 16)
        Me.optSSS.TabIndex = 10
        Me.optSSS.TabStop = True
        Me.optSSS.Text = "三辺型"
        Me.ToolTip.SetToolTip(Me.optSSS, "三角形の三辺全てが分かっている" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時にこれを選択します")
        Me.optSSS.UseVisualStyleBackColor = True
        '
        'cmdCalculate
        '
        Me.cmdCalculate.Location = New System.Drawing.Point(176, 227)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.Size = New System.Drawing.Size(116, 23)
        Me.cmdCalculate.TabIndex = 22
        Me.cmdCalculate.Text = "計算(&C)"
        Me.ToolTip.SetToolTip(Me.cmdCalculate, "入力された情報から他の情報を計算します")
        Me.cmdCalculate.UseVisualStyleBackColor = True
        '
        'cmdReset
        '
        Me.cmdReset.Location = New System.Drawing.Point(298, 227)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(116, 23)
        Me.cmdReset.TabIndex = 23
        Me.cmdReset.Text = "リセット(&R)"
        Me.ToolTip.SetToolTip(Me.cmdReset, "入力した値や結果を全て消します")
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'fraPosition
        '
        Me.fraPosition.Controls.Add(Me.optCAB)
        Me.fraPosition.Controls.Add(Me.optBCA)
        Me.fraPosition.Controls.Add(Me.optABC)
        Me.fraPosition.Location = New System.Drawing.Point(12, 181)
        Me.fraPosition.Name = "fraPosition"
        Me.fraPosition.Size = New System.Drawing.Size(402, 40)
        Me.fraPosition.TabIndex = 21
        Me.fraPosition.TabStop = False
        Me.fraPosition.Text = "記号の位置"
        Me.ToolTip.SetToolTip(Me.fraPosition, "ここで記号の位置をかえます")
        '
        'optCAB
        '
        Me.optCAB.AutoSize = True
        Me.optCAB.Location = New System.Drawing.Point(301, 18)
        Me.optCAB.Name = "optCAB"
        Me.optCAB.Size = New System.Drawing.Size(72, 16)
        Me.optCAB.TabIndex = 15
        Me.optCAB.Text = "C→A→B"
        Me.optCAB.UseVisualStyleBackColor = True
        '
        'optBCA
        '
        Me.optBCA.AutoSize = True
        Me.optBCA.Location = New System.Drawing.Point(159, 18)
        Me.optBCA.Name = "optBCA"
        Me.optBCA.Size = New System.Drawing.Size(72, 16)
        Me.optBCA.TabIndex = 14
        Me.optBCA.Text = "B→C→A"
        Me.optBCA.UseVisualStyleBackColor = True
        '
        'optABC
        '
        Me.optABC.AutoSize = True
        Me.optABC.Checked = True
        Me.optABC.Location = New System.Drawing.Point(37, 18)
        Me.optABC.Name = "optABC"
        Me.optABC.Size = New System.Drawing.Size(72, 16)
        Me.optABC.TabIndex = 13
        Me.optABC.TabStop = True
        Me.optABC.Text = "A→B→C"
        Me.optABC.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(426, 24)
        Me.MenuStrip1.TabIndex = 24
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.リセットRToolStripMenuItem, Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'リセットRToolStripMenuItem
        '
        Me.リセットRToolStripMenuItem.Name = "リセットRToolStripMenuItem"
        Me.リセットRToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.リセットRToolStripMenuItem.Text = "リセット(&R)"
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)"
        '
        'Triangulo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 262)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.cmdCalculate)
        Me.Controls.Add(Me.fraPosition)
        Me.Controls.Add(Me.fraTriangle)
        Me.Controls.Add(Me.fraInput)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Triangulo"
        Me.Text = "Triangulo"
        Me.fraInput.ResumeLayout(False)
        Me.fraInput.PerformLayout()
        Me.fraTriangle.ResumeLayout(False)
        Me.fraTriangle.PerformLayout()
        Me.fraPosition.ResumeLayout(False)
        Me.fraPosition.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSideA As System.Windows.Forms.TextBox
    Friend WithEvents txtSideB As System.Windows.Forms.TextBox
    Friend WithEvents txtSideC As System.Windows.Forms.TextBox
    Friend WithEvents txtAngleA As System.Windows.Forms.TextBox
    Friend WithEvents txtAngleB As System.Windows.Forms.TextBox
    Friend WithEvents txtAngleC As System.Windows.Forms.TextBox
    Friend WithEvents lblSideA As System.Windows.Forms.Label
    Friend WithEvents lblSideB As System.Windows.Forms.Label
    Friend WithEvents lblSideC As System.Windows.Forms.Label
    Friend WithEvents lblAngleA As System.Windows.Forms.Label
    Friend WithEvents lblAngleB As System.Windows.Forms.Label
    Friend WithEvents lblAngleC As System.Windows.Forms.Label
    Friend WithEvents lblIncircle As System.Windows.Forms.Label
    Friend WithEvents lblCircumcircle As System.Windows.Forms.Label
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents txtArea As System.Windows.Forms.TextBox
    Friend WithEvents txtCircumcircle As System.Windows.Forms.TextBox
    Friend WithEvents txtIncircle As System.Windows.Forms.TextBox
    Friend WithEvents fraInput As System.Windows.Forms.GroupBox
    Friend WithEvents fraTriangle As System.Windows.Forms.GroupBox
    Friend WithEvents optASA As System.Windows.Forms.RadioButton
    Friend WithEvents optSAS As System.Windows.Forms.RadioButton
    Friend WithEvents optSSS As System.Windows.Forms.RadioButton
    Friend WithEvents cmdCalculate As System.Windows.Forms.Button
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents fraPosition As System.Windows.Forms.GroupBox
    Friend WithEvents optCAB As System.Windows.Forms.RadioButton
    Friend WithEvents optBCA As System.Windows.Forms.RadioButton
    Friend WithEvents optABC As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents リセットRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
