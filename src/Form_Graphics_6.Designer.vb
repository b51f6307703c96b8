Partial Class Form_Graphics_6
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents pic_01 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_08 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_09 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_19 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_125 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_21 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_22 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_124 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_23 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_24 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_25 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_123 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_101 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_102 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_103 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_104 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_122 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_105 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_106 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_107 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_121 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_108 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_109 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_120 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_110 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_111 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_112 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_113 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_119 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_114 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_115 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_116 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_118 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_117 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Graphics_6))
        Me.pic_01 = New System.Windows.Forms.PictureBox()
        Me.pic_02 = New System.Windows.Forms.PictureBox()
        Me.pic_03 = New System.Windows.Forms.PictureBox()
        Me.pic_04 = New System.Windows.Forms.PictureBox()
        Me.pic_05 = New System.Windows.Forms.PictureBox()
        Me.pic_06 = New System.Windows.Forms.PictureBox()
        Me.pic_07 = New System.Windows.Forms.PictureBox()
        Me.pic_08 = New System.Windows.Forms.PictureBox()
        Me.pic_09 = New System.Windows.Forms.PictureBox()
        Me.pic_10 = New System.Windows.Forms.PictureBox()
        Me.pic_11 = New System.Windows.Forms.PictureBox()
        Me.pic_12 = New System.Windows.Forms.PictureBox()
        Me.pic_13 = New System.Windows.Forms.PictureBox()
        Me.pic_14 = New System.Windows.Forms.PictureBox()
        Me.pic_15 = New System.Windows.Forms.PictureBox()
        Me.pic_16 = New System.Windows.Forms.PictureBox()
        Me.pic_17 = New System.Windows.Forms.PictureBox()
        Me.pic_18 = New System.Windows.Forms.PictureBox()
        Me.pic_19 = New System.Windows.Forms.PictureBox()
        Me.pic_20 = New System.Windows.Forms.PictureBox()
        Me.pic_21 = New System.Windows.Forms.PictureBox()
        Me.pic_22 = New System.Windows.Forms.PictureBox()
        Me.pic_23 = New System.Windows.Forms.PictureBox()
        Me.pic_24 = New System.Windows.Forms.PictureBox()
        Me.pic_25 = New System.Windows.Forms.PictureBox()
        Me.pic_101 = New System.Windows.Forms.PictureBox()
        Me.pic_102 = New System.Windows.Forms.PictureBox()
        Me.pic_103 = New System.Windows.Forms.PictureBox()
        Me.pic_104 = New System.Windows.Forms.PictureBox()
        Me.pic_105 = New System.Windows.Forms.PictureBox()
        Me.pic_106 = New System.Windows.Forms.PictureBox()
        Me.pic_107 = New System.Windows.Forms.PictureBox()
        Me.pic_108 = New System.Windows.Forms.PictureBox()
        Me.pic_109 = New System.Windows.Forms.PictureBox()
        Me.pic_110 = New System.Windows.Forms.PictureBox()
        Me.pic_111 = New System.Windows.Forms.PictureBox()
        Me.pic_112 = New System.Windows.Forms.PictureBox()
        Me.pic_113 = New System.Windows.Forms.PictureBox()
        Me.pic_114 = New System.Windows.Forms.PictureBox()
        Me.pic_115 = New System.Windows.Forms.PictureBox()
        Me.pic_116 = New System.Windows.Forms.PictureBox()
        Me.pic_117 = New System.Windows.Forms.PictureBox()
        Me.pic_118 = New System.Windows.Forms.PictureBox()
        Me.pic_119 = New System.Windows.Forms.PictureBox()
        Me.pic_120 = New System.Windows.Forms.PictureBox()
        Me.pic_121 = New System.Windows.Forms.PictureBox()
        Me.pic_122 = New System.Windows.Forms.PictureBox()
        Me.pic_123 = New System.Windows.Forms.PictureBox()
        Me.pic_124 = New System.Windows.Forms.PictureBox()
        Me.pic_125 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'pic_01
        '
        Me.pic_01.Image = CType(resources.GetObject("pic_01.Image"), System.Drawing.Image)
        Me.pic_01.Location = New System.Drawing.Point(8, 8)
        Me.pic_01.Name = "pic_01"
        Me.pic_01.Size = New System.Drawing.Size(64, 64)
        '
        'pic_02
        '
        Me.pic_02.Image = CType(resources.GetObject("pic_02.Image"), System.Drawing.Image)
        Me.pic_02.Location = New System.Drawing.Point(72, 8)
        Me.pic_02.Name = "pic_02"
        Me.pic_02.Size = New System.Drawing.Size(64, 64)
        '
        'pic_03
        '
        Me.pic_03.Image = CType(resources.GetObject("pic_03.Image"), System.Drawing.Image)
        Me.pic_03.Location = New System.Drawing.Point(136, 8)
        Me.pic_03.Name = "pic_03"
        Me.pic_03.Size = New System.Drawing.Size(64, 64)
        '
        'pic_04
        '
        Me.pic_04.Image = CType(resources.GetObject("pic_04.Image"), System.Drawing.Image)
        Me.pic_04.Location = New System.Drawing.Point(200, 8)
        Me.pic_04.Name = "pic_04"
        Me.pic_04.Size = New System.Drawing.Size(64, 64)
        '
        'pic_05
        '
        Me.pic_05.Image = CType(resources.GetObject("pic_05.Image"), System.Drawing.Image)
        Me.pic_05.Location = New System.Drawing.Point(264, 8)
        Me.pic_05.Name = "pic_05"
        Me.pic_05.Size = New System.Drawing.Size(64, 64)
        '
        'pic_06
        '
        Me.pic_06.Image = CType(resources.GetObject("pic_06.Image"), System.Drawing.Image)
        Me.pic_06.Location = New System.Drawing.Point(8, 72)
        Me.pic_06.Name = "pic_06"
        Me.pic_06.Size = New System.Drawing.Size(64, 64)
        '
        'pic_07
        '
        Me.pic_07.Image = CType(resources.GetObject("pic_07.Image"), System.Drawing.Image)
        Me.pic_07.Location = New System.Drawing.Point(72, 72)
        Me.pic_07.Name = "pic_07"
        Me.pic_07.Size = New System.Drawing.Size(64, 64)
        '
        'pic_08
        '
        Me.pic_08.Image = CType(resources.GetObject("pic_08.Image"), System.Drawing.Image)
        Me.pic_08.Location = New System.Drawing.Point(136, 72)
        Me.pic_08.Name = "pic_08"
        Me.pic_08.Size = New System.Drawing.Size(64, 64)
        '
        'pic_09
        '
        Me.pic_09.Image = CType(resources.GetObject("pic_09.Image"), System.Drawing.Image)
        Me.pic_09.Location = New System.Drawing.Point(200, 72)
        Me.pic_09.Name = "pic_09"
        Me.pic_09.Size = New System.Drawing.Size(64, 64)
        '
        'pic_10
        '
        Me.pic_10.Image = CType(resources.GetObject("pic_10.Image"), System.Drawing.Image)
        Me.pic_10.Location = New System.Drawing.Point(264, 72)
        Me.pic_10.Name = "pic_10"
        Me.pic_10.Size = New System.Drawing.Size(64, 64)
        '
        'pic_11
        '
        Me.pic_11.Image = CType(resources.GetObject("pic_11.Image"), System.Drawing.Image)
        Me.pic_11.Location = New System.Drawing.Point(8, 136)
        Me.pic_11.Name = "pic_11"
        Me.pic_11.Size = New System.Drawing.Size(64, 64)
        '
        'pic_12
        '
        Me.pic_12.Image = CType(resources.GetObject("pic_12.Image"), System.Drawing.Image)
        Me.pic_12.Location = New System.Drawing.Point(72, 136)
        Me.pic_12.Name = "pic_12"
        Me.pic_12.Size = New System.Drawing.Size(64, 64)
        '
        'pic_13
        '
        Me.pic_13.Image = CType(resources.GetObject("pic_13.Image"), System.Drawing.Image)
        Me.pic_13.Location = New System.Drawing.Point(136, 136)
        Me.pic_13.Name = "pic_13"
        Me.pic_13.Size = New System.Drawing.Size(64, 64)
        '
        'pic_14
        '
        Me.pic_14.Image = CType(resources.GetObject("pic_14.Image"), System.Drawing.Image)
        Me.pic_14.Location = New System.Drawing.Point(200, 136)
        Me.pic_14.Name = "pic_14"
        Me.pic_14.Size = New System.Drawing.Size(64, 64)
        '
        'pic_15
        '
        Me.pic_15.Image = CType(resources.GetObject("pic_15.Image"), System.Drawing.Image)
        Me.pic_15.Location = New System.Drawing.Point(264, 136)
        Me.pic_15.Name = "pic_15"
        Me.pic_15.Size = New System.Drawing.Size(64, 64)
        '
        'pic_16
        '
        Me.pic_16.Image = CType(resources.GetObject("pic_16.Image"), System.Drawing.Image)
        Me.pic_16.Location = New System.Drawing.Point(8, 200)
        Me.pic_16.Name = "pic_16"
        Me.pic_16.Size = New System.Drawing.Size(64, 64)
        '
        'pic_17
        '
        Me.pic_17.Image = CType(resources.GetObject("pic_17.Image"), System.Drawing.Image)
        Me.pic_17.Location = New System.Drawing.Point(72, 200)
        Me.pic_17.Name = "pic_17"
        Me.pic_17.Size = New System.Drawing.Size(64, 64)
        '
        'pic_18
        '
        Me.pic_18.Image = CType(resources.GetObject("pic_18.Image"), System.Drawing.Image)
        Me.pic_18.Location = New System.Drawing.Point(136, 200)
        Me.pic_18.Name = "pic_18"
        Me.pic_18.Size = New System.Drawing.Size(64, 64)
        '
        'pic_19
        '
        Me.pic_19.Image = CType(resources.GetObject("pic_19.Image"), System.Drawing.Image)
        Me.pic_19.Location = New System.Drawing.Point(200, 200)
        Me.pic_19.Name = "pic_19"
        Me.pic_19.Size = New System.Drawing.Size(64, 64)
        '
        'pic_20
        '
        Me.pic_20.Image = CType(resources.GetObject("pic_20.Image"), System.Drawing.Image)
        Me.pic_20.Location = New System.Drawing.Point(264, 200)
        Me.pic_20.Name = "pic_20"
        Me.pic_20.Size = New System.Drawing.Size(64, 64)
        '
        'pic_21
        '
        Me.pic_21.Image = CType(resources.GetObject("pic_21.Image"), System.Drawing.Image)
        Me.pic_21.Location = New System.Drawing.Point(8, 264)
        Me.pic_21.Name = "pic_21"
        Me.pic_21.Size = New System.Drawing.Size(64, 64)
        '
        'pic_22
        '
        Me.pic_22.Image = CType(resources.GetObject("pic_22.Image"), System.Drawing.Image)
        Me.pic_22.Location = New System.Drawing.Point(72, 264)
        Me.pic_22.Name = "pic_22"
        Me.pic_22.Size = New System.Drawing.Size(64, 64)
        '
        'pic_23
        '
        Me.pic_23.Image = CType(resources.GetObject("pic_23.Image"), System.Drawing.Image)
        Me.pic_23.Location = New System.Drawing.Point(136, 264)
        Me.pic_23.Name = "pic_23"
        Me.pic_23.Size = New System.Drawing.Size(64, 64)
        '
        'pic_24
        '
        Me.pic_24.Image = CType(resources.GetObject("pic_24.Image"), System.Drawing.Image)
        Me.pic_24.Location = New System.Drawing.Point(200, 264)
        Me.pic_24.Name = "pic_24"
        Me.pic_24.Size = New System.Drawing.Size(64, 64)
        '
        'pic_25
        '
        Me.pic_25.Image = CType(resources.GetObject("pic_25.Image"), System.Drawing.Image)
        Me.pic_25.Location = New System.Drawing.Point(264, 264)
        Me.pic_25.Name = "pic_25"
        Me.pic_25.Size = New System.Drawing.Size(64, 64)
        '
        'pic_101
        '
        Me.pic_101.Image = CType(resources.GetObject("pic_101.Image"), System.Drawing.Image)
        Me.pic_101.Location = New System.Drawing.Point(344, 8)
        Me.pic_101.Name = "pic_101"
        Me.pic_101.Size = New System.Drawing.Size(30, 30)
        '
        'pic_102
        '
        Me.pic_102.Image = CType(resources.GetObject("pic_102.Image"), System.Drawing.Image)
        Me.pic_102.Location = New System.Drawing.Point(374, 8)
        Me.pic_102.Name = "pic_102"
        Me.pic_102.Size = New System.Drawing.Size(30, 30)
        '
        'pic_103
        '
        Me.pic_103.Image = CType(resources.GetObject("pic_103.Image"), System.Drawing.Image)
        Me.pic_103.Location = New System.Drawing.Point(404, 8)
        Me.pic_103.Name = "pic_103"
        Me.pic_103.Size = New System.Drawing.Size(30, 30)
        '
        'pic_104
        '
        Me.pic_104.Image = CType(resources.GetObject("pic_104.Image"), System.Drawing.Image)
        Me.pic_104.Location = New System.Drawing.Point(434, 8)
        Me.pic_104.Name = "pic_104"
        Me.pic_104.Size = New System.Drawing.Size(30, 30)
        '
        'pic_105
        '
        Me.pic_105.Image = CType(resources.GetObject("pic_105.Image"), System.Drawing.Image)
        Me.pic_105.Location = New System.Drawing.Point(464, 8)
        Me.pic_105.Name = "pic_105"
        Me.pic_105.Size = New System.Drawing.Size(30, 30)
        '
        'pic_106
        '
        Me.pic_106.Image = CType(resources.GetObject("pic_106.Image"), System.Drawing.Image)
        Me.pic_106.Location = New System.Drawing.Point(344, 38)
        Me.pic_106.Name = "pic_106"
        Me.pic_106.Size = New System.Drawing.Size(30, 30)
        '
        'pic_107
        '
        Me.pic_107.Image = CType(resources.GetObject("pic_107.Image"), System.Drawing.Image)
        Me.pic_107.Location = New System.Drawing.Point(374, 38)
        Me.pic_107.Name = "pic_107"
        Me.pic_107.Size = New System.Drawing.Size(30, 30)
        '
        'pic_108
        '
        Me.pic_108.Image = CType(resources.GetObject("pic_108.Image"), System.Drawing.Image)
        Me.pic_108.Location = New System.Drawing.Point(404, 38)
        Me.pic_108.Name = "pic_108"
        Me.pic_108.Size = New System.Drawing.Size(30, 30)
        '
        'pic_109
        '
        Me.pic_109.Image = CType(resources.GetObject("pic_109.Image"), System.Drawing.Image)
        Me.pic_109.Location = New System.Drawing.Point(434, 38)
        Me.pic_109.Name = "pic_109"
        Me.pic_109.Size = New System.Drawing.Size(30, 30)
        '
        'pic_110
        '
        Me.pic_110.Image = CType(resources.GetObject("pic_110.Image"), System.Drawing.Image)
        Me.pic_110.Location = New System.Drawing.Point(464, 38)
        Me.pic_110.Name = "pic_110"
        Me.pic_110.Size = New System.Drawing.Size(30, 30)
        '
        'pic_111
        '
        Me.pic_111.Image = CType(resources.GetObject("pic_111.Image"), System.Drawing.Image)
        Me.pic_111.Location = New System.Drawing.Point(344, 68)
        Me.pic_111.Name = "pic_111"
        Me.pic_111.Size = New System.Drawing.Size(30, 30)
        '
        'pic_112
        '
        Me.pic_112.Image = CType(resources.GetObject("pic_112.Image"), System.Drawing.Image)
        Me.pic_112.Location = New System.Drawing.Point(374, 68)
        Me.pic_112.Name = "pic_112"
        Me.pic_112.Size = New System.Drawing.Size(30, 30)
        '
        'pic_113
        '
        Me.pic_113.Image = CType(resources.GetObject("pic_113.Image"), System.Drawing.Image)
        Me.pic_113.Location = New System.Drawing.Point(404, 68)
        Me.pic_113.Name = "pic_113"
        Me.pic_113.Size = New System.Drawing.Size(30, 30)
        '
        'pic_114
        '
        Me.pic_114.Image = CType(resources.GetObject("pic_114.Image"), System.Drawing.Image)
        Me.pic_114.Location = New System.Drawing.Point(434, 68)
        Me.pic_114.Name = "pic_114"
        Me.pic_114.Size = New System.Drawing.Size(30, 30)
        '
        'pic_115
        '
        Me.pic_115.Image = CType(resources.GetObject("pic_115.Image"), System.Drawing.Image)
        Me.pic_115.Location = New System.Drawing.Point(464, 68)
        Me.pic_115.Name = "pic_115"
        Me.pic_115.Size = New System.Drawing.Size(30, 30)
        '
        'pic_116
        '
        Me.pic_116.Image = CType(resources.GetObject("pic_116.Image"), System.Drawing.Image)
        Me.pic_116.Location = New System.Drawing.Point(344, 98)
        Me.pic_116.Name = "pic_116"
        Me.pic_116.Size = New System.Drawing.Size(30, 30)
        '
        'pic_117
        '
        Me.pic_117.Image = CType(resources.GetObject("pic_117.Image"), System.Drawing.Image)
        Me.pic_117.Location = New System.Drawing.Point(374, 98)
        Me.pic_117.Name = "pic_117"
        Me.pic_117.Size = New System.Drawing.Size(30, 30)
        '
        'pic_118
        '
        Me.pic_118.Image = CType(resources.GetObject("pic_118.Image"), System.Drawing.Image)
        Me.pic_118.Location = New System.Drawing.Point(404, 98)
        Me.pic_118.Name = "pic_118"
        Me.pic_118.Size = New System.Drawing.Size(30, 30)
        '
        'pic_119
        '
        Me.pic_119.Image = CType(resources.GetObject("pic_119.Image"), System.Drawing.Image)
        Me.pic_119.Location = New System.Drawing.Point(434, 98)
        Me.pic_119.Name = "pic_119"
        Me.pic_119.Size = New System.Drawing.Size(30, 30)
        '
        'pic_120
        '
        Me.pic_120.Image = CType(resources.GetObject("pic_120.Image"), System.Drawing.Image)
        Me.pic_120.Location = New System.Drawing.Point(464, 98)
        Me.pic_120.Name = "pic_120"
        Me.pic_120.Size = New System.Drawing.Size(30, 30)
        '
        'pic_121
        '
        Me.pic_121.Image = CType(resources.GetObject("pic_121.Image"), System.Drawing.Image)
        Me.pic_121.Location = New System.Drawing.Point(344, 128)
        Me.pic_121.Name = "pic_121"
        Me.pic_121.Size = New System.Drawing.Size(30, 30)
        '
        'pic_122
        '
        Me.pic_122.Image = CType(resources.GetObject("pic_122.Image"), System.Drawing.Image)
        Me.pic_122.Location = New System.Drawing.Point(374, 128)
        Me.pic_122.Name = "pic_122"
        Me.pic_122.Size = New System.Drawing.Size(30, 30)
        '
        'pic_123
        '
        Me.pic_123.Image = CType(resources.GetObject("pic_123.Image"), System.Drawing.Image)
        Me.pic_123.Location = New System.Drawing.Point(404, 128)
        Me.pic_123.Name = "pic_123"
        Me.pic_123.Size = New System.Drawing.Size(30, 30)
        '
        'pic_124
        '
        Me.pic_124.Image = CType(resources.GetObject("pic_124.Image"), System.Drawing.Image)
        Me.pic_124.Location = New System.Drawing.Point(434, 128)
        Me.pic_124.Name = "pic_124"
        Me.pic_124.Size = New System.Drawing.Size(30, 30)
        '
        'pic_125
        '
        Me.pic_125.Image = CType(resources.GetObject("pic_125.Image"), System.Drawing.Image)
        Me.pic_125.Location = New System.Drawing.Point(464, 128)
        Me.pic_125.Name = "pic_125"
        Me.pic_125.Size = New System.Drawing.Size(30, 30)
        '
        'Form_Graphics_6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(504, 336)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic_01, Me.pic_02, Me.pic_03, Me.pic_04, Me.pic_05, _
            Me.pic_06, Me.pic_07, Me.pic_08, Me.pic_09, Me.pic_10, _
            Me.pic_11, Me.pic_12, Me.pic_13, Me.pic_14, Me.pic_15, _
            Me.pic_16, Me.pic_17, Me.pic_18, Me.pic_19, Me.pic_20, _
            Me.pic_21, Me.pic_22, Me.pic_23, Me.pic_24, Me.pic_25, _
            Me.pic_101, Me.pic_102, Me.pic_103, Me.pic_104, Me.pic_105, _
            Me.pic_106, Me.pic_107, Me.pic_108, Me.pic_109, Me.pic_110, _
            Me.pic_111, Me.pic_112, Me.pic_113, Me.pic_114, Me.pic_115, _
            Me.pic_116, Me.pic_117, Me.pic_118, Me.pic_119, Me.pic_120, _
            Me.pic_121, Me.pic_122, Me.pic_123, Me.pic_124, Me.pic_125})
        Me.Name = "Form_Graphics_6"
        Me.Text = "Form_Graphics_6"
        Me.ResumeLayout(False)

    End Sub

End Class
