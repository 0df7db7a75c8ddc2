<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Button1 = New Button()
        Button2 = New Button()
        Button3 = New Button()
        Button4 = New Button()
        Button5 = New Button()
        Button6 = New Button()
        Button7 = New Button()
        Button8 = New Button()
        Button9 = New Button()
        Button10 = New Button()
        Button11 = New Button()
        Button12 = New Button()
        Button13 = New Button()
        Button14 = New Button()
        Button15 = New Button()
        Button16 = New Button()
        Button17 = New Button()
        Button18 = New Button()
        Button19 = New Button()
        Button20 = New Button()
        Button21 = New Button()
        Button22 = New Button()
        Button23 = New Button()
        Button24 = New Button()
        Button25 = New Button()
        Button26 = New Button()
        Button27 = New Button()
        Button28 = New Button()
        Button29 = New Button()
        Button30 = New Button()
        Button31 = New Button()
        Button32 = New Button()
        Button33 = New Button()
        Button34 = New Button()
        Button35 = New Button()
        Button36 = New Button()
        Button37 = New Button()
        Button38 = New Button()
        Button39 = New Button()
        Button40 = New Button()
        Button41 = New Button()
        Button42 = New Button()
        Button43 = New Button()
        Button44 = New Button()
        Button45 = New Button()
        Button46 = New Button()
        Button47 = New Button()
        Button48 = New Button()
        SuspendLayout()
        ' 
        ' Button1
        ' 
        Button1.Location = New Point(20, 7)
        Button1.Name = "Button1"
        Button1.Size = New Size(139, 37)
        Button1.TabIndex = 1
        Button1.Text = "分数の確認事項"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' Button2
        ' 
        Button2.Location = New Point(20, 50)
        Button2.Name = "Button2"
        Button2.Size = New Size(139, 37)
        Button2.TabIndex = 2
        Button2.Text = "1を基準とした分数"
        Button2.UseVisualStyleBackColor = True
        ' 
        ' Button3
        ' 
        Button3.Location = New Point(20, 189)
        Button3.Name = "Button3"
        Button3.Size = New Size(139, 37)
        Button3.TabIndex = 3
        Button3.Text = "分母が同じ加法"
        Button3.UseVisualStyleBackColor = True
        ' 
        ' Button4
        ' 
        Button4.Location = New Point(365, 7)
        Button4.Name = "Button4"
        Button4.Size = New Size(126, 37)
        Button4.TabIndex = 4
        Button4.Text = "2数の最小公倍数"
        Button4.UseVisualStyleBackColor = True
        ' 
        ' Button5
        ' 
        Button5.Location = New Point(20, 93)
        Button5.Name = "Button5"
        Button5.Size = New Size(139, 37)
        Button5.TabIndex = 5
        Button5.Text = "分母が同じ加法公式"
        Button5.UseVisualStyleBackColor = True
        ' 
        ' Button6
        ' 
        Button6.Location = New Point(210, 7)
        Button6.Name = "Button6"
        Button6.Size = New Size(126, 37)
        Button6.TabIndex = 6
        Button6.Text = "2数の最大公約数"
        Button6.UseVisualStyleBackColor = True
        ' 
        ' Button7
        ' 
        Button7.Location = New Point(519, 7)
        Button7.Name = "Button7"
        Button7.Size = New Size(126, 37)
        Button7.TabIndex = 7
        Button7.Text = "素因数分解"
        Button7.UseVisualStyleBackColor = True
        ' 
        ' Button8
        ' 
        Button8.Location = New Point(519, 50)
        Button8.Name = "Button8"
        Button8.Size = New Size(126, 37)
        Button8.TabIndex = 8
        Button8.Text = "素因数分解問題"
        Button8.UseVisualStyleBackColor = True
        ' 
        ' Button9
        ' 
        Button9.Location = New Point(20, 559)
        Button9.Name = "Button9"
        Button9.Size = New Size(139, 37)
        Button9.TabIndex = 9
        Button9.Text = "分数の減法問題1"
        Button9.UseVisualStyleBackColor = True
        ' 
        ' Button10
        ' 
        Button10.Location = New Point(20, 232)
        Button10.Name = "Button10"
        Button10.Size = New Size(139, 37)
        Button10.TabIndex = 10
        Button10.Text = "分母が異なる加法"
        Button10.UseVisualStyleBackColor = True
        ' 
        ' Button11
        ' 
        Button11.Location = New Point(20, 136)
        Button11.Name = "Button11"
        Button11.Size = New Size(139, 37)
        Button11.TabIndex = 11
        Button11.Text = "分母が異なる加法公式"
        Button11.UseVisualStyleBackColor = True
        ' 
        ' Button12
        ' 
        Button12.Location = New Point(210, 50)
        Button12.Name = "Button12"
        Button12.Size = New Size(126, 37)
        Button12.TabIndex = 12
        Button12.Text = "最大公約数問題"
        Button12.UseVisualStyleBackColor = True
        ' 
        ' Button13
        ' 
        Button13.Location = New Point(365, 50)
        Button13.Name = "Button13"
        Button13.Size = New Size(126, 37)
        Button13.TabIndex = 13
        Button13.Text = "最小公倍数問題"
        Button13.UseVisualStyleBackColor = True
        ' 
        ' Button14
        ' 
        Button14.Location = New Point(20, 470)
        Button14.Name = "Button14"
        Button14.Size = New Size(139, 37)
        Button14.TabIndex = 14
        Button14.Text = "分数の加法問題1"
        Button14.UseVisualStyleBackColor = True
        ' 
        ' Button15
        ' 
        Button15.Location = New Point(20, 275)
        Button15.Name = "Button15"
        Button15.Size = New Size(139, 37)
        Button15.TabIndex = 15
        Button15.Text = "分母が同じ減法"
        Button15.UseVisualStyleBackColor = True
        ' 
        ' Button16
        ' 
        Button16.Location = New Point(20, 318)
        Button16.Name = "Button16"
        Button16.Size = New Size(139, 37)
        Button16.TabIndex = 16
        Button16.Text = "分母が異なる減法"
        Button16.UseVisualStyleBackColor = True
        ' 
        ' Button17
        ' 
        Button17.Location = New Point(20, 370)
        Button17.Name = "Button17"
        Button17.Size = New Size(139, 37)
        Button17.TabIndex = 17
        Button17.Text = "時間制限約分問題"
        Button17.UseVisualStyleBackColor = True
        ' 
        ' Button18
        ' 
        Button18.Location = New Point(20, 413)
        Button18.Name = "Button18"
        Button18.Size = New Size(139, 37)
        Button18.TabIndex = 18
        Button18.Text = "約分75問印刷問題"
        Button18.UseVisualStyleBackColor = True
        ' 
        ' Button19
        ' 
        Button19.Location = New Point(210, 112)
        Button19.Name = "Button19"
        Button19.Size = New Size(194, 37)
        Button19.TabIndex = 19
        Button19.Text = "時間制限分母同じ同符号問題"
        Button19.UseVisualStyleBackColor = True
        ' 
        ' Button20
        ' 
        Button20.Location = New Point(447, 112)
        Button20.Name = "Button20"
        Button20.Size = New Size(198, 37)
        Button20.TabIndex = 20
        Button20.Text = "分母同じ同符号50問印刷問題"
        Button20.UseVisualStyleBackColor = True
        ' 
        ' Button21
        ' 
        Button21.Location = New Point(20, 604)
        Button21.Name = "Button21"
        Button21.Size = New Size(139, 37)
        Button21.TabIndex = 21
        Button21.Text = "分数の減法問題2"
        Button21.UseVisualStyleBackColor = True
        ' 
        ' Button22
        ' 
        Button22.Location = New Point(210, 155)
        Button22.Name = "Button22"
        Button22.Size = New Size(194, 37)
        Button22.TabIndex = 22
        Button22.Text = "時間制限分母同じ異符号問題"
        Button22.UseVisualStyleBackColor = True
        ' 
        ' Button23
        ' 
        Button23.Location = New Point(447, 155)
        Button23.Name = "Button23"
        Button23.Size = New Size(198, 37)
        Button23.TabIndex = 23
        Button23.Text = "分母同じ異符号50問印刷問題"
        Button23.UseVisualStyleBackColor = True
        ' 
        ' Button24
        ' 
        Button24.Location = New Point(210, 198)
        Button24.Name = "Button24"
        Button24.Size = New Size(194, 37)
        Button24.TabIndex = 24
        Button24.Text = "時間制限分母同じ加減問題"
        Button24.UseVisualStyleBackColor = True
        ' 
        ' Button25
        ' 
        Button25.Location = New Point(447, 198)
        Button25.Name = "Button25"
        Button25.Size = New Size(198, 37)
        Button25.TabIndex = 25
        Button25.Text = "分母同じ加減50問印刷問題"
        Button25.UseVisualStyleBackColor = True
        ' 
        ' Button26
        ' 
        Button26.Location = New Point(210, 261)
        Button26.Name = "Button26"
        Button26.Size = New Size(194, 37)
        Button26.TabIndex = 26
        Button26.Text = "時間制限分母倍数同符号問題"
        Button26.UseVisualStyleBackColor = True
        ' 
        ' Button27
        ' 
        Button27.Location = New Point(447, 261)
        Button27.Name = "Button27"
        Button27.Size = New Size(198, 37)
        Button27.TabIndex = 27
        Button27.Text = "分母倍数同符号30問印刷問題"
        Button27.UseVisualStyleBackColor = True
        ' 
        ' Button28
        ' 
        Button28.Location = New Point(210, 304)
        Button28.Name = "Button28"
        Button28.Size = New Size(194, 37)
        Button28.TabIndex = 28
        Button28.Text = "時間制限分母倍数異符号問題"
        Button28.UseVisualStyleBackColor = True
        ' 
        ' Button29
        ' 
        Button29.Location = New Point(447, 304)
        Button29.Name = "Button29"
        Button29.Size = New Size(198, 37)
        Button29.TabIndex = 29
        Button29.Text = "分母倍数異符号30問印刷問題"
        Button29.UseVisualStyleBackColor = True
        ' 
        ' Button30
        ' 
        Button30.Location = New Point(210, 413)
        Button30.Name = "Button30"
        Button30.Size = New Size(194, 37)
        Button30.TabIndex = 30
        Button30.Text = "時間制限分母約数無し同符号問題"
        Button30.UseVisualStyleBackColor = True
        ' 
        ' Button31
        ' 
        Button31.Location = New Point(447, 413)
        Button31.Name = "Button31"
        Button31.Size = New Size(198, 37)
        Button31.TabIndex = 31
        Button31.Text = "分母約数無し同符号30問印刷問題"
        Button31.UseVisualStyleBackColor = True
        ' 
        ' Button32
        ' 
        Button32.Location = New Point(447, 347)
        Button32.Name = "Button32"
        Button32.Size = New Size(198, 37)
        Button32.TabIndex = 32
        Button32.Text = "分母倍数加減30問印刷問題"
        Button32.UseVisualStyleBackColor = True
        ' 
        ' Button33
        ' 
        Button33.Location = New Point(210, 347)
        Button33.Name = "Button33"
        Button33.Size = New Size(194, 37)
        Button33.TabIndex = 33
        Button33.Text = "時間制限分母倍数加減問題"
        Button33.UseVisualStyleBackColor = True
        ' 
        ' Button34
        ' 
        Button34.Location = New Point(210, 456)
        Button34.Name = "Button34"
        Button34.Size = New Size(194, 37)
        Button34.TabIndex = 34
        Button34.Text = "時間制限分母約数無し異符号問題"
        Button34.UseVisualStyleBackColor = True
        ' 
        ' Button35
        ' 
        Button35.Location = New Point(447, 456)
        Button35.Name = "Button35"
        Button35.Size = New Size(198, 37)
        Button35.TabIndex = 35
        Button35.Text = "分母約数無し異符号30問印刷問題"
        Button35.UseVisualStyleBackColor = True
        ' 
        ' Button36
        ' 
        Button36.Location = New Point(210, 499)
        Button36.Name = "Button36"
        Button36.Size = New Size(194, 37)
        Button36.TabIndex = 36
        Button36.Text = "時間制限分母約数無し加減問題"
        Button36.UseVisualStyleBackColor = True
        ' 
        ' Button37
        ' 
        Button37.Location = New Point(447, 499)
        Button37.Name = "Button37"
        Button37.Size = New Size(198, 37)
        Button37.TabIndex = 37
        Button37.Text = "分母約数無し加減30問印刷問題"
        Button37.UseVisualStyleBackColor = True
        ' 
        ' Button38
        ' 
        Button38.Location = New Point(210, 561)
        Button38.Name = "Button38"
        Button38.Size = New Size(194, 37)
        Button38.TabIndex = 38
        Button38.Text = "時間制限分母約数有り同符号問題"
        Button38.UseVisualStyleBackColor = True
        ' 
        ' Button39
        ' 
        Button39.Location = New Point(447, 561)
        Button39.Name = "Button39"
        Button39.Size = New Size(198, 37)
        Button39.TabIndex = 39
        Button39.Text = "分母約数有り同符号30問印刷問題"
        Button39.UseVisualStyleBackColor = True
        ' 
        ' Button40
        ' 
        Button40.Location = New Point(20, 513)
        Button40.Name = "Button40"
        Button40.Size = New Size(139, 37)
        Button40.TabIndex = 40
        Button40.Text = "分数の加法問題2"
        Button40.UseVisualStyleBackColor = True
        ' 
        ' Button41
        ' 
        Button41.Location = New Point(20, 648)
        Button41.Name = "Button41"
        Button41.Size = New Size(139, 37)
        Button41.TabIndex = 41
        Button41.Text = "分数の加減問題"
        Button41.UseVisualStyleBackColor = True
        ' 
        ' Button42
        ' 
        Button42.Location = New Point(210, 604)
        Button42.Name = "Button42"
        Button42.Size = New Size(194, 37)
        Button42.TabIndex = 42
        Button42.Text = "時間制限分母約数有り異符号問題"
        Button42.UseVisualStyleBackColor = True
        ' 
        ' Button43
        ' 
        Button43.Location = New Point(210, 647)
        Button43.Name = "Button43"
        Button43.Size = New Size(194, 37)
        Button43.TabIndex = 43
        Button43.Text = "時間制限分母約数有り加減問題"
        Button43.UseVisualStyleBackColor = True
        ' 
        ' Button44
        ' 
        Button44.Location = New Point(447, 604)
        Button44.Name = "Button44"
        Button44.Size = New Size(198, 37)
        Button44.TabIndex = 44
        Button44.Text = "分母約数有り異符号30問印刷問題"
        Button44.UseVisualStyleBackColor = True
        ' 
        ' Button45
        ' 
        Button45.Location = New Point(447, 647)
        Button45.Name = "Button45"
        Button45.Size = New Size(198, 37)
        Button45.TabIndex = 45
        Button45.Text = "分母約数有り加減30問印刷問題"
        Button45.UseVisualStyleBackColor = True
        ' 
        ' Button46
        ' 
        Button46.Location = New Point(20, 706)
        Button46.Name = "Button46"
        Button46.Size = New Size(139, 37)
        Button46.TabIndex = 46
        Button46.Text = "分数の乗法"
        Button46.UseVisualStyleBackColor = True
        ' 
        ' Button47
        ' 
        Button47.Location = New Point(210, 706)
        Button47.Name = "Button47"
        Button47.Size = New Size(194, 37)
        Button47.TabIndex = 47
        Button47.Text = "時間制限分数の乗法問題"
        Button47.UseVisualStyleBackColor = True
        ' 
        ' Button48
        ' 
        Button48.Location = New Point(447, 706)
        Button48.Name = "Button48"
        Button48.Size = New Size(198, 37)
        Button48.TabIndex = 48
        Button48.Text = "分数の乗法30問印刷問題"
        Button48.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoScroll = True
        ClientSize = New Size(682, 775)
        Controls.Add(Button48)
        Controls.Add(Button47)
        Controls.Add(Button46)
        Controls.Add(Button45)
        Controls.Add(Button44)
        Controls.Add(Button43)
        Controls.Add(Button42)
        Controls.Add(Button41)
        Controls.Add(Button40)
        Controls.Add(Button39)
        Controls.Add(Button38)
        Controls.Add(Button37)
        Controls.Add(Button36)
        Controls.Add(Button35)
        Controls.Add(Button34)
        Controls.Add(Button33)
        Controls.Add(Button32)
        Controls.Add(Button31)
        Controls.Add(Button30)
        Controls.Add(Button29)
        Controls.Add(Button28)
        Controls.Add(Button27)
        Controls.Add(Button26)
        Controls.Add(Button25)
        Controls.Add(Button24)
        Controls.Add(Button23)
        Controls.Add(Button22)
        Controls.Add(Button21)
        Controls.Add(Button20)
        Controls.Add(Button19)
        Controls.Add(Button18)
        Controls.Add(Button17)
        Controls.Add(Button16)
        Controls.Add(Button15)
        Controls.Add(Button14)
        Controls.Add(Button13)
        Controls.Add(Button12)
        Controls.Add(Button11)
        Controls.Add(Button10)
        Controls.Add(Button9)
        Controls.Add(Button8)
        Controls.Add(Button7)
        Controls.Add(Button6)
        Controls.Add(Button5)
        Controls.Add(Button4)
        Controls.Add(Button3)
        Controls.Add(Button2)
        Controls.Add(Button1)
        Name = "Form1"
        Text = "分数の足し算引き算"
        ResumeLayout(False)
    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Button43 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button48 As Button

End Class
