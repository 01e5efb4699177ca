<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtGoNum = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.labNeedDay = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.labNeedNum = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.labLastUp = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.labUpResult = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.labGetDay = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNowUpNum = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtnPlay = New System.Windows.Forms.Button()
        Me.CobHopeUp = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CobKind = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CobLevel = New System.Windows.Forms.ComboBox()
        Me.Rab270 = New System.Windows.Forms.RadioButton()
        Me.Rab315 = New System.Windows.Forms.RadioButton()
        Me.Rab330 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CobToken = New System.Windows.Forms.ComboBox()
        Me.BtnEnd = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "샬러스를 갈수 있는 캐릭터 수"
        '
        'txtGoNum
        '
        Me.txtGoNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGoNum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtGoNum.Location = New System.Drawing.Point(186, 12)
        Me.txtGoNum.MaxLength = 2
        Me.txtGoNum.Name = "txtGoNum"
        Me.txtGoNum.Size = New System.Drawing.Size(42, 23)
        Me.txtGoNum.TabIndex = 0
        Me.txtGoNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.labNeedDay)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.labNeedNum)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.labLastUp)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.labUpResult)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.labGetDay)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(355, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(243, 182)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "계산 결과"
        '
        'labNeedDay
        '
        Me.labNeedDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.labNeedDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labNeedDay.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.labNeedDay.Location = New System.Drawing.Point(183, 149)
        Me.labNeedDay.Name = "labNeedDay"
        Me.labNeedDay.Size = New System.Drawing.Size(45, 19)
        Me.labNeedDay.TabIndex = 12
        Me.labNeedDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(168, 16)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "희망 초월까지 걸리는 총 날짜"
        '
        'labNeedNum
        '
        Me.labNeedNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.labNeedNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labNeedNum.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.labNeedNum.Location = New System.Drawing.Point(183, 116)
        Me.labNeedNum.Name = "labNeedNum"
        Me.labNeedNum.Size = New System.Drawing.Size(45, 19)
        Me.labNeedNum.TabIndex = 10
        Me.labNeedNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(164, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "희망 초월까지 필요한 축복석"
        '
        'labLastUp
        '
        Me.labLastUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.labLastUp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labLastUp.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.labLastUp.Location = New System.Drawing.Point(183, 89)
        Me.labLastUp.Name = "labLastUp"
        Me.labLastUp.Size = New System.Drawing.Size(45, 19)
        Me.labLastUp.TabIndex = 8
        Me.labLastUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(156, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "희망 초월 단계 누적 축복석"
        '
        'labUpResult
        '
        Me.labUpResult.BackColor = System.Drawing.Color.White
        Me.labUpResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labUpResult.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.labUpResult.Location = New System.Drawing.Point(183, 62)
        Me.labUpResult.Name = "labUpResult"
        Me.labUpResult.Size = New System.Drawing.Size(45, 19)
        Me.labUpResult.TabIndex = 6
        Me.labUpResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.Location = New System.Drawing.Point(34, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "현재 누적 사용한 축복석"
        '
        'labGetDay
        '
        Me.labGetDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.labGetDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labGetDay.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.labGetDay.Location = New System.Drawing.Point(183, 29)
        Me.labGetDay.Name = "labGetDay"
        Me.labGetDay.Size = New System.Drawing.Size(45, 19)
        Me.labGetDay.TabIndex = 4
        Me.labGetDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "하루에 얻을 수 있는 축복석"
        '
        'txtNowUpNum
        '
        Me.txtNowUpNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNowUpNum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtNowUpNum.Location = New System.Drawing.Point(186, 44)
        Me.txtNowUpNum.MaxLength = 2
        Me.txtNowUpNum.Name = "txtNowUpNum"
        Me.txtNowUpNum.Size = New System.Drawing.Size(42, 23)
        Me.txtNowUpNum.TabIndex = 1
        Me.txtNowUpNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(40, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "현재 아이템의 초월 상태"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtnPlay)
        Me.GroupBox2.Controls.Add(Me.CobHopeUp)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.CobKind)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.CobLevel)
        Me.GroupBox2.Controls.Add(Me.Rab270)
        Me.GroupBox2.Controls.Add(Me.Rab315)
        Me.GroupBox2.Controls.Add(Me.Rab330)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 73)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(248, 121)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "초월 시킬 아이템 정보"
        '
        'BtnPlay
        '
        Me.BtnPlay.AutoSize = True
        Me.BtnPlay.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnPlay.Location = New System.Drawing.Point(174, 79)
        Me.BtnPlay.Name = "BtnPlay"
        Me.BtnPlay.Size = New System.Drawing.Size(63, 26)
        Me.BtnPlay.TabIndex = 18
        Me.BtnPlay.Text = "계산"
        Me.BtnPlay.UseVisualStyleBackColor = True
        '
        'CobHopeUp
        '
        Me.CobHopeUp.BackColor = System.Drawing.Color.White
        Me.CobHopeUp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CobHopeUp.FormatString = "N0"
        Me.CobHopeUp.FormattingEnabled = True
        Me.CobHopeUp.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.CobHopeUp.Location = New System.Drawing.Point(98, 81)
        Me.CobHopeUp.MaxDropDownItems = 10
        Me.CobHopeUp.Name = "CobHopeUp"
        Me.CobHopeUp.Size = New System.Drawing.Size(63, 24)
        Me.CobHopeUp.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "희망 초월 단계"
        '
        'CobKind
        '
        Me.CobKind.BackColor = System.Drawing.Color.White
        Me.CobKind.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CobKind.FormattingEnabled = True
        Me.CobKind.Items.AddRange(New Object() {"방패", "보조", "양손", "한손"})
        Me.CobKind.Location = New System.Drawing.Point(174, 48)
        Me.CobKind.MaxDropDownItems = 4
        Me.CobKind.Name = "CobKind"
        Me.CobKind.Size = New System.Drawing.Size(63, 24)
        Me.CobKind.Sorted = True
        Me.CobKind.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(136, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "종류"
        '
        'CobLevel
        '
        Me.CobLevel.BackColor = System.Drawing.Color.White
        Me.CobLevel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CobLevel.FormattingEnabled = True
        Me.CobLevel.Items.AddRange(New Object() {"보라색", "빨간색"})
        Me.CobLevel.Location = New System.Drawing.Point(44, 48)
        Me.CobLevel.MaxDropDownItems = 4
        Me.CobLevel.Name = "CobLevel"
        Me.CobLevel.Size = New System.Drawing.Size(86, 24)
        Me.CobLevel.Sorted = True
        Me.CobLevel.TabIndex = 6
        '
        'Rab270
        '
        Me.Rab270.AutoSize = True
        Me.Rab270.Location = New System.Drawing.Point(190, 22)
        Me.Rab270.Name = "Rab270"
        Me.Rab270.Size = New System.Drawing.Size(47, 20)
        Me.Rab270.TabIndex = 5
        Me.Rab270.Text = "270"
        Me.Rab270.UseVisualStyleBackColor = True
        '
        'Rab315
        '
        Me.Rab315.AutoSize = True
        Me.Rab315.Checked = True
        Me.Rab315.Location = New System.Drawing.Point(137, 22)
        Me.Rab315.Name = "Rab315"
        Me.Rab315.Size = New System.Drawing.Size(47, 20)
        Me.Rab315.TabIndex = 4
        Me.Rab315.TabStop = True
        Me.Rab315.Text = "315"
        Me.Rab315.UseVisualStyleBackColor = True
        '
        'Rab330
        '
        Me.Rab330.AutoSize = True
        Me.Rab330.Location = New System.Drawing.Point(84, 22)
        Me.Rab330.Name = "Rab330"
        Me.Rab330.Size = New System.Drawing.Size(47, 20)
        Me.Rab330.TabIndex = 3
        Me.Rab330.Text = "330"
        Me.Rab330.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "등급"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "아이템 레벨"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(251, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "토큰 소지 여부"
        '
        'CobToken
        '
        Me.CobToken.BackColor = System.Drawing.Color.White
        Me.CobToken.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CobToken.FormatString = "N0"
        Me.CobToken.FormattingEnabled = True
        Me.CobToken.Items.AddRange(New Object() {"미적용(No)", "적용중(Yes)"})
        Me.CobToken.Location = New System.Drawing.Point(254, 43)
        Me.CobToken.MaxDropDownItems = 3
        Me.CobToken.Name = "CobToken"
        Me.CobToken.Size = New System.Drawing.Size(85, 24)
        Me.CobToken.Sorted = True
        Me.CobToken.TabIndex = 2
        '
        'BtnEnd
        '
        Me.BtnEnd.AutoSize = True
        Me.BtnEnd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnEnd.Location = New System.Drawing.Point(266, 92)
        Me.BtnEnd.Name = "BtnEnd"
        Me.BtnEnd.Size = New System.Drawing.Size(73, 26)
        Me.BtnEnd.TabIndex = 9
        Me.BtnEnd.Text = "종료"
        Me.BtnEnd.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(607, 204)
        Me.ShapeContainer1.TabIndex = 19
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 346
        Me.LineShape1.X2 = 346
        Me.LineShape1.Y1 = -1
        Me.LineShape1.Y2 = 248
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("함초롬돋움", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.Location = New System.Drawing.Point(266, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 66)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "ⓒ Made by" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "예시서버" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "샘플길드" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "익명작성자"
        '
        'frmMain
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(607, 204)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnEnd)
        Me.Controls.Add(Me.CobToken)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtNowUpNum)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtGoNum)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("함초롬돋움", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "초월 계산기 Ver 1.0.2 (Beta)"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtGoNum As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents labLastUp As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents labUpResult As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents labGetDay As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNowUpNum As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Rab270 As System.Windows.Forms.RadioButton
    Friend WithEvents Rab315 As System.Windows.Forms.RadioButton
    Friend WithEvents Rab330 As System.Windows.Forms.RadioButton
    Friend WithEvents CobKind As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CobLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CobToken As System.Windows.Forms.ComboBox
    Friend WithEvents BtnEnd As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents labNeedDay As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents labNeedNum As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnPlay As System.Windows.Forms.Button
    Friend WithEvents CobHopeUp As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
