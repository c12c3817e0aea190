<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SIF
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SIF))
        Me.btn_Create = New System.Windows.Forms.Button()
        Me.tb_Path = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tb_NImages = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tb_BaseName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_FPS = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tb_Width = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tb_Height = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rtb_Scene = New System.Windows.Forms.RichTextBox()
        Me.tb_ext = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tb_SFNumber = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tb_SampleName = New System.Windows.Forms.TextBox()
        Me.tb_NDigits = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btn_Copy = New System.Windows.Forms.Button()
        Me.GB_MaunualSettings = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.tb_SpriteROTZ = New System.Windows.Forms.TextBox()
        Me.tb_SpriteROTY = New System.Windows.Forms.TextBox()
        Me.tb_SpriteROTX = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.tb_CameraTARGZ = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.tb_CameraTARGY = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.tb_CameraTARGX = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tb_ClipROTZ = New System.Windows.Forms.TextBox()
        Me.tb_ClipROTY = New System.Windows.Forms.TextBox()
        Me.tb_ClipROTX = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tb_QuadROTZ = New System.Windows.Forms.TextBox()
        Me.tb_QuadROTY = New System.Windows.Forms.TextBox()
        Me.tb_QuadROTX = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tb_CameraANG = New System.Windows.Forms.TextBox()
        Me.tb_CameraPZ = New System.Windows.Forms.TextBox()
        Me.tb_CameraPY = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.tb_CameraPX = New System.Windows.Forms.TextBox()
        Me.tb_SpriteHY = New System.Windows.Forms.TextBox()
        Me.tb_SpriteWX = New System.Windows.Forms.TextBox()
        Me.tb_SpritePZ = New System.Windows.Forms.TextBox()
        Me.tb_SpritePY = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.tb_SpritePX = New System.Windows.Forms.TextBox()
        Me.tb_QuadHY = New System.Windows.Forms.TextBox()
        Me.tb_QuadWX = New System.Windows.Forms.TextBox()
        Me.tb_QuadCOB = New System.Windows.Forms.TextBox()
        Me.tb_QuadCOG = New System.Windows.Forms.TextBox()
        Me.tb_QuadCOR = New System.Windows.Forms.TextBox()
        Me.tb_QuadPZ = New System.Windows.Forms.TextBox()
        Me.tb_QuadPY = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tb_QuadPX = New System.Windows.Forms.TextBox()
        Me.tb_ClipNameCOB = New System.Windows.Forms.TextBox()
        Me.tb_ClipNameCOG = New System.Windows.Forms.TextBox()
        Me.tb_ClipNameCOR = New System.Windows.Forms.TextBox()
        Me.tb_ClipNameSCZ = New System.Windows.Forms.TextBox()
        Me.tb_ClipNameSCY = New System.Windows.Forms.TextBox()
        Me.tb_ClipNameSCX = New System.Windows.Forms.TextBox()
        Me.tb_ClipNamePZ = New System.Windows.Forms.TextBox()
        Me.tb_ClipNamePY = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tb_ClipNamePX = New System.Windows.Forms.TextBox()
        Me.tb_ClipCOB = New System.Windows.Forms.TextBox()
        Me.tb_ClipCOG = New System.Windows.Forms.TextBox()
        Me.tb_ClipCOR = New System.Windows.Forms.TextBox()
        Me.tb_ClipSIH = New System.Windows.Forms.TextBox()
        Me.tb_ClipSTH = New System.Windows.Forms.TextBox()
        Me.tb_ClipSCZ = New System.Windows.Forms.TextBox()
        Me.tb_ClipSCY = New System.Windows.Forms.TextBox()
        Me.tb_ClipSCX = New System.Windows.Forms.TextBox()
        Me.tb_ClipPZ = New System.Windows.Forms.TextBox()
        Me.tb_ClipPY = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tb_ClipPX = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cb_Manual = New System.Windows.Forms.CheckBox()
        Me.btn_Restore = New System.Windows.Forms.Button()
        Me.GB_MaunualSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Create
        '
        Me.btn_Create.Location = New System.Drawing.Point(6, 291)
        Me.btn_Create.Name = "btn_Create"
        Me.btn_Create.Size = New System.Drawing.Size(93, 24)
        Me.btn_Create.TabIndex = 12
        Me.btn_Create.Text = "Create Scene"
        Me.btn_Create.UseVisualStyleBackColor = True
        '
        'tb_Path
        '
        Me.tb_Path.Location = New System.Drawing.Point(6, 14)
        Me.tb_Path.Name = "tb_Path"
        Me.tb_Path.Size = New System.Drawing.Size(239, 20)
        Me.tb_Path.TabIndex = 1
        Me.tb_Path.Text = "Frames"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(251, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 13)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Relative Path to Images from within the scenes folder"
        '
        'tb_NImages
        '
        Me.tb_NImages.Location = New System.Drawing.Point(6, 38)
        Me.tb_NImages.Name = "tb_NImages"
        Me.tb_NImages.Size = New System.Drawing.Size(105, 20)
        Me.tb_NImages.TabIndex = 3
        Me.tb_NImages.Text = "30"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(117, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "Number of images"
        '
        'tb_BaseName
        '
        Me.tb_BaseName.Location = New System.Drawing.Point(6, 113)
        Me.tb_BaseName.Name = "tb_BaseName"
        Me.tb_BaseName.Size = New System.Drawing.Size(105, 20)
        Me.tb_BaseName.TabIndex = 7
        Me.tb_BaseName.Text = "capture"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(117, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Images Base Name"
        '
        'tb_FPS
        '
        Me.tb_FPS.Location = New System.Drawing.Point(6, 215)
        Me.tb_FPS.Name = "tb_FPS"
        Me.tb_FPS.Size = New System.Drawing.Size(105, 20)
        Me.tb_FPS.TabIndex = 9
        Me.tb_FPS.Text = "10"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(117, 219)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Frame Rate FPS"
        '
        'tb_Width
        '
        Me.tb_Width.Location = New System.Drawing.Point(6, 240)
        Me.tb_Width.Name = "tb_Width"
        Me.tb_Width.Size = New System.Drawing.Size(105, 20)
        Me.tb_Width.TabIndex = 10
        Me.tb_Width.Text = "1920"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(117, 244)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "Size Width ( X ) "
        '
        'tb_Height
        '
        Me.tb_Height.Location = New System.Drawing.Point(6, 265)
        Me.tb_Height.Name = "tb_Height"
        Me.tb_Height.Size = New System.Drawing.Size(105, 20)
        Me.tb_Height.TabIndex = 11
        Me.tb_Height.Text = "1080"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(117, 269)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "Size Height ( Y )"
        '
        'rtb_Scene
        '
        Me.rtb_Scene.Location = New System.Drawing.Point(243, 60)
        Me.rtb_Scene.Name = "rtb_Scene"
        Me.rtb_Scene.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.rtb_Scene.Size = New System.Drawing.Size(634, 255)
        Me.rtb_Scene.TabIndex = 113
        Me.rtb_Scene.Text = ""
        '
        'tb_ext
        '
        Me.tb_ext.Location = New System.Drawing.Point(6, 138)
        Me.tb_ext.Name = "tb_ext"
        Me.tb_ext.Size = New System.Drawing.Size(105, 20)
        Me.tb_ext.TabIndex = 8
        Me.tb_ext.Text = ".jpg"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(117, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "Image Extension"
        '
        'tb_SFNumber
        '
        Me.tb_SFNumber.Location = New System.Drawing.Point(6, 63)
        Me.tb_SFNumber.Name = "tb_SFNumber"
        Me.tb_SFNumber.Size = New System.Drawing.Size(105, 20)
        Me.tb_SFNumber.TabIndex = 5
        Me.tb_SFNumber.Text = "1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(117, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 13)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "Starting Image Number"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 171)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "Sample Image Name"
        '
        'tb_SampleName
        '
        Me.tb_SampleName.BackColor = System.Drawing.Color.White
        Me.tb_SampleName.Location = New System.Drawing.Point(6, 187)
        Me.tb_SampleName.Name = "tb_SampleName"
        Me.tb_SampleName.ReadOnly = True
        Me.tb_SampleName.Size = New System.Drawing.Size(225, 20)
        Me.tb_SampleName.TabIndex = 119
        Me.tb_SampleName.TabStop = False
        Me.tb_SampleName.Text = "Frames/capture0001.jpg"
        '
        'tb_NDigits
        '
        Me.tb_NDigits.Location = New System.Drawing.Point(7, 88)
        Me.tb_NDigits.Name = "tb_NDigits"
        Me.tb_NDigits.Size = New System.Drawing.Size(103, 20)
        Me.tb_NDigits.TabIndex = 6
        Me.tb_NDigits.Text = "4"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(116, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 13)
        Me.Label10.TabIndex = 221
        Me.Label10.Text = "Number of Digits"
        '
        'btn_Copy
        '
        Me.btn_Copy.Location = New System.Drawing.Point(107, 292)
        Me.btn_Copy.Name = "btn_Copy"
        Me.btn_Copy.Size = New System.Drawing.Size(123, 22)
        Me.btn_Copy.TabIndex = 13
        Me.btn_Copy.Text = "Copy to ClipBoard"
        Me.btn_Copy.UseVisualStyleBackColor = True
        '
        'GB_MaunualSettings
        '
        Me.GB_MaunualSettings.Controls.Add(Me.Label40)
        Me.GB_MaunualSettings.Controls.Add(Me.Label41)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_SpriteROTZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_SpriteROTY)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_SpriteROTX)
        Me.GB_MaunualSettings.Controls.Add(Me.Label42)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_CameraTARGZ)
        Me.GB_MaunualSettings.Controls.Add(Me.Label39)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_CameraTARGY)
        Me.GB_MaunualSettings.Controls.Add(Me.Label38)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_CameraTARGX)
        Me.GB_MaunualSettings.Controls.Add(Me.Label37)
        Me.GB_MaunualSettings.Controls.Add(Me.Label34)
        Me.GB_MaunualSettings.Controls.Add(Me.Label35)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipROTZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipROTY)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipROTX)
        Me.GB_MaunualSettings.Controls.Add(Me.Label36)
        Me.GB_MaunualSettings.Controls.Add(Me.Label33)
        Me.GB_MaunualSettings.Controls.Add(Me.Label32)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadROTZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadROTY)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadROTX)
        Me.GB_MaunualSettings.Controls.Add(Me.Label31)
        Me.GB_MaunualSettings.Controls.Add(Me.Label30)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_CameraANG)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_CameraPZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_CameraPY)
        Me.GB_MaunualSettings.Controls.Add(Me.Label29)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_CameraPX)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_SpriteHY)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_SpriteWX)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_SpritePZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_SpritePY)
        Me.GB_MaunualSettings.Controls.Add(Me.Label28)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_SpritePX)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadHY)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadWX)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadCOB)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadCOG)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadCOR)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadPZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadPY)
        Me.GB_MaunualSettings.Controls.Add(Me.Label27)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_QuadPX)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNameCOB)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNameCOG)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNameCOR)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNameSCZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNameSCY)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNameSCX)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNamePZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNamePY)
        Me.GB_MaunualSettings.Controls.Add(Me.Label26)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipNamePX)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipCOB)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipCOG)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipCOR)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipSIH)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipSTH)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipSCZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipSCY)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipSCX)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipPZ)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipPY)
        Me.GB_MaunualSettings.Controls.Add(Me.Label25)
        Me.GB_MaunualSettings.Controls.Add(Me.tb_ClipPX)
        Me.GB_MaunualSettings.Controls.Add(Me.Label24)
        Me.GB_MaunualSettings.Controls.Add(Me.Label23)
        Me.GB_MaunualSettings.Controls.Add(Me.Label22)
        Me.GB_MaunualSettings.Controls.Add(Me.Label21)
        Me.GB_MaunualSettings.Controls.Add(Me.Label20)
        Me.GB_MaunualSettings.Controls.Add(Me.Label19)
        Me.GB_MaunualSettings.Controls.Add(Me.Label18)
        Me.GB_MaunualSettings.Controls.Add(Me.Label17)
        Me.GB_MaunualSettings.Controls.Add(Me.Label16)
        Me.GB_MaunualSettings.Controls.Add(Me.Label15)
        Me.GB_MaunualSettings.Controls.Add(Me.Label14)
        Me.GB_MaunualSettings.Controls.Add(Me.Label13)
        Me.GB_MaunualSettings.Controls.Add(Me.Label12)
        Me.GB_MaunualSettings.Controls.Add(Me.Label11)
        Me.GB_MaunualSettings.Location = New System.Drawing.Point(7, 340)
        Me.GB_MaunualSettings.Name = "GB_MaunualSettings"
        Me.GB_MaunualSettings.Size = New System.Drawing.Size(869, 195)
        Me.GB_MaunualSettings.TabIndex = 223
        Me.GB_MaunualSettings.TabStop = False
        Me.GB_MaunualSettings.Text = "Manual Settings"
        Me.GB_MaunualSettings.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(543, 136)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 13)
        Me.Label40.TabIndex = 953
        Me.Label40.Text = "Rot Z"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(456, 136)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(34, 13)
        Me.Label41.TabIndex = 952
        Me.Label41.Text = "Rot Y"
        '
        'tb_SpriteROTZ
        '
        Me.tb_SpriteROTZ.Location = New System.Drawing.Point(579, 136)
        Me.tb_SpriteROTZ.Name = "tb_SpriteROTZ"
        Me.tb_SpriteROTZ.Size = New System.Drawing.Size(41, 20)
        Me.tb_SpriteROTZ.TabIndex = 950
        Me.tb_SpriteROTZ.Text = "0.0"
        '
        'tb_SpriteROTY
        '
        Me.tb_SpriteROTY.Location = New System.Drawing.Point(496, 136)
        Me.tb_SpriteROTY.Name = "tb_SpriteROTY"
        Me.tb_SpriteROTY.Size = New System.Drawing.Size(41, 20)
        Me.tb_SpriteROTY.TabIndex = 949
        Me.tb_SpriteROTY.Text = "0.0"
        '
        'tb_SpriteROTX
        '
        Me.tb_SpriteROTX.Location = New System.Drawing.Point(410, 136)
        Me.tb_SpriteROTX.Name = "tb_SpriteROTX"
        Me.tb_SpriteROTX.Size = New System.Drawing.Size(41, 20)
        Me.tb_SpriteROTX.TabIndex = 948
        Me.tb_SpriteROTX.Text = "0.0"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(374, 136)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 13)
        Me.Label42.TabIndex = 951
        Me.Label42.Text = "Rot X"
        '
        'tb_CameraTARGZ
        '
        Me.tb_CameraTARGZ.Location = New System.Drawing.Point(657, 162)
        Me.tb_CameraTARGZ.Name = "tb_CameraTARGZ"
        Me.tb_CameraTARGZ.Size = New System.Drawing.Size(53, 20)
        Me.tb_CameraTARGZ.TabIndex = 60
        Me.tb_CameraTARGZ.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(603, 165)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 13)
        Me.Label39.TabIndex = 81
        Me.Label39.Text = "Target Z"
        '
        'tb_CameraTARGY
        '
        Me.tb_CameraTARGY.Location = New System.Drawing.Point(546, 161)
        Me.tb_CameraTARGY.Name = "tb_CameraTARGY"
        Me.tb_CameraTARGY.Size = New System.Drawing.Size(53, 20)
        Me.tb_CameraTARGY.TabIndex = 59
        Me.tb_CameraTARGY.Text = "0"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(492, 164)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 13)
        Me.Label38.TabIndex = 79
        Me.Label38.Text = "Target Y"
        '
        'tb_CameraTARGX
        '
        Me.tb_CameraTARGX.Location = New System.Drawing.Point(431, 161)
        Me.tb_CameraTARGX.Name = "tb_CameraTARGX"
        Me.tb_CameraTARGX.Size = New System.Drawing.Size(53, 20)
        Me.tb_CameraTARGX.TabIndex = 58
        Me.tb_CameraTARGX.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(377, 164)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 13)
        Me.Label37.TabIndex = 77
        Me.Label37.Text = "Target X"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(566, 57)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(34, 13)
        Me.Label34.TabIndex = 76
        Me.Label34.Text = "Rot Z"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(479, 57)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 13)
        Me.Label35.TabIndex = 75
        Me.Label35.Text = "Rot Y"
        '
        'tb_ClipROTZ
        '
        Me.tb_ClipROTZ.Location = New System.Drawing.Point(602, 57)
        Me.tb_ClipROTZ.Name = "tb_ClipROTZ"
        Me.tb_ClipROTZ.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipROTZ.TabIndex = 28
        Me.tb_ClipROTZ.Text = "0.0"
        '
        'tb_ClipROTY
        '
        Me.tb_ClipROTY.Location = New System.Drawing.Point(519, 57)
        Me.tb_ClipROTY.Name = "tb_ClipROTY"
        Me.tb_ClipROTY.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipROTY.TabIndex = 27
        Me.tb_ClipROTY.Text = "0.0"
        '
        'tb_ClipROTX
        '
        Me.tb_ClipROTX.Location = New System.Drawing.Point(433, 57)
        Me.tb_ClipROTX.Name = "tb_ClipROTX"
        Me.tb_ClipROTX.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipROTX.TabIndex = 26
        Me.tb_ClipROTX.Text = "0.0"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(377, 57)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(54, 13)
        Me.Label36.TabIndex = 71
        Me.Label36.Text = "Clip Rot X"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(543, 110)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 13)
        Me.Label33.TabIndex = 70
        Me.Label33.Text = "Rot Z"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(456, 110)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 13)
        Me.Label32.TabIndex = 69
        Me.Label32.Text = "Rot Y"
        '
        'tb_QuadROTZ
        '
        Me.tb_QuadROTZ.Location = New System.Drawing.Point(579, 110)
        Me.tb_QuadROTZ.Name = "tb_QuadROTZ"
        Me.tb_QuadROTZ.Size = New System.Drawing.Size(41, 20)
        Me.tb_QuadROTZ.TabIndex = 45
        Me.tb_QuadROTZ.Text = "0.0"
        '
        'tb_QuadROTY
        '
        Me.tb_QuadROTY.Location = New System.Drawing.Point(496, 110)
        Me.tb_QuadROTY.Name = "tb_QuadROTY"
        Me.tb_QuadROTY.Size = New System.Drawing.Size(41, 20)
        Me.tb_QuadROTY.TabIndex = 44
        Me.tb_QuadROTY.Text = "0.0"
        '
        'tb_QuadROTX
        '
        Me.tb_QuadROTX.Location = New System.Drawing.Point(410, 110)
        Me.tb_QuadROTX.Name = "tb_QuadROTX"
        Me.tb_QuadROTX.Size = New System.Drawing.Size(41, 20)
        Me.tb_QuadROTX.TabIndex = 43
        Me.tb_QuadROTX.Text = "0.0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(374, 110)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 13)
        Me.Label31.TabIndex = 65
        Me.Label31.Text = "Rot X"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(272, 164)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 13)
        Me.Label30.TabIndex = 96
        Me.Label30.Text = "Angle"
        '
        'tb_CameraANG
        '
        Me.tb_CameraANG.Location = New System.Drawing.Point(324, 162)
        Me.tb_CameraANG.Name = "tb_CameraANG"
        Me.tb_CameraANG.Size = New System.Drawing.Size(44, 20)
        Me.tb_CameraANG.TabIndex = 57
        Me.tb_CameraANG.Text = "45.0"
        '
        'tb_CameraPZ
        '
        Me.tb_CameraPZ.Location = New System.Drawing.Point(206, 162)
        Me.tb_CameraPZ.Name = "tb_CameraPZ"
        Me.tb_CameraPZ.Size = New System.Drawing.Size(53, 20)
        Me.tb_CameraPZ.TabIndex = 56
        Me.tb_CameraPZ.Text = "1200"
        '
        'tb_CameraPY
        '
        Me.tb_CameraPY.Location = New System.Drawing.Point(140, 162)
        Me.tb_CameraPY.Name = "tb_CameraPY"
        Me.tb_CameraPY.Size = New System.Drawing.Size(53, 20)
        Me.tb_CameraPY.TabIndex = 55
        Me.tb_CameraPY.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 162)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 13)
        Me.Label29.TabIndex = 95
        Me.Label29.Text = "Camera3D"
        '
        'tb_CameraPX
        '
        Me.tb_CameraPX.Location = New System.Drawing.Point(74, 161)
        Me.tb_CameraPX.Name = "tb_CameraPX"
        Me.tb_CameraPX.Size = New System.Drawing.Size(53, 20)
        Me.tb_CameraPX.TabIndex = 54
        Me.tb_CameraPX.Text = "0"
        '
        'tb_SpriteHY
        '
        Me.tb_SpriteHY.Location = New System.Drawing.Point(324, 136)
        Me.tb_SpriteHY.Name = "tb_SpriteHY"
        Me.tb_SpriteHY.Size = New System.Drawing.Size(44, 20)
        Me.tb_SpriteHY.TabIndex = 53
        Me.tb_SpriteHY.Text = "1080"
        '
        'tb_SpriteWX
        '
        Me.tb_SpriteWX.Location = New System.Drawing.Point(265, 136)
        Me.tb_SpriteWX.Name = "tb_SpriteWX"
        Me.tb_SpriteWX.Size = New System.Drawing.Size(44, 20)
        Me.tb_SpriteWX.TabIndex = 52
        Me.tb_SpriteWX.Text = "1920"
        '
        'tb_SpritePZ
        '
        Me.tb_SpritePZ.Location = New System.Drawing.Point(206, 136)
        Me.tb_SpritePZ.Name = "tb_SpritePZ"
        Me.tb_SpritePZ.Size = New System.Drawing.Size(53, 20)
        Me.tb_SpritePZ.TabIndex = 51
        Me.tb_SpritePZ.Text = "-100"
        '
        'tb_SpritePY
        '
        Me.tb_SpritePY.Location = New System.Drawing.Point(140, 136)
        Me.tb_SpritePY.Name = "tb_SpritePY"
        Me.tb_SpritePY.Size = New System.Drawing.Size(53, 20)
        Me.tb_SpritePY.TabIndex = 50
        Me.tb_SpritePY.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 136)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 13)
        Me.Label28.TabIndex = 947
        Me.Label28.Text = "Sprite"
        '
        'tb_SpritePX
        '
        Me.tb_SpritePX.Location = New System.Drawing.Point(74, 135)
        Me.tb_SpritePX.Name = "tb_SpritePX"
        Me.tb_SpritePX.Size = New System.Drawing.Size(53, 20)
        Me.tb_SpritePX.TabIndex = 49
        Me.tb_SpritePX.Text = "0"
        '
        'tb_QuadHY
        '
        Me.tb_QuadHY.Location = New System.Drawing.Point(324, 110)
        Me.tb_QuadHY.Name = "tb_QuadHY"
        Me.tb_QuadHY.Size = New System.Drawing.Size(44, 20)
        Me.tb_QuadHY.TabIndex = 42
        Me.tb_QuadHY.Text = "1080"
        '
        'tb_QuadWX
        '
        Me.tb_QuadWX.Location = New System.Drawing.Point(265, 110)
        Me.tb_QuadWX.Name = "tb_QuadWX"
        Me.tb_QuadWX.Size = New System.Drawing.Size(44, 20)
        Me.tb_QuadWX.TabIndex = 41
        Me.tb_QuadWX.Text = "1920"
        '
        'tb_QuadCOB
        '
        Me.tb_QuadCOB.Location = New System.Drawing.Point(772, 110)
        Me.tb_QuadCOB.Name = "tb_QuadCOB"
        Me.tb_QuadCOB.Size = New System.Drawing.Size(37, 20)
        Me.tb_QuadCOB.TabIndex = 48
        Me.tb_QuadCOB.Text = "0.0"
        '
        'tb_QuadCOG
        '
        Me.tb_QuadCOG.Location = New System.Drawing.Point(727, 110)
        Me.tb_QuadCOG.Name = "tb_QuadCOG"
        Me.tb_QuadCOG.Size = New System.Drawing.Size(39, 20)
        Me.tb_QuadCOG.TabIndex = 47
        Me.tb_QuadCOG.Text = "0.0"
        '
        'tb_QuadCOR
        '
        Me.tb_QuadCOR.Location = New System.Drawing.Point(681, 110)
        Me.tb_QuadCOR.Name = "tb_QuadCOR"
        Me.tb_QuadCOR.Size = New System.Drawing.Size(39, 20)
        Me.tb_QuadCOR.TabIndex = 46
        Me.tb_QuadCOR.Text = "0.0"
        '
        'tb_QuadPZ
        '
        Me.tb_QuadPZ.Location = New System.Drawing.Point(206, 110)
        Me.tb_QuadPZ.Name = "tb_QuadPZ"
        Me.tb_QuadPZ.Size = New System.Drawing.Size(53, 20)
        Me.tb_QuadPZ.TabIndex = 40
        Me.tb_QuadPZ.Text = "0"
        '
        'tb_QuadPY
        '
        Me.tb_QuadPY.Location = New System.Drawing.Point(140, 110)
        Me.tb_QuadPY.Name = "tb_QuadPY"
        Me.tb_QuadPY.Size = New System.Drawing.Size(53, 20)
        Me.tb_QuadPY.TabIndex = 39
        Me.tb_QuadPY.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 110)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 92
        Me.Label27.Text = "Quad"
        '
        'tb_QuadPX
        '
        Me.tb_QuadPX.Location = New System.Drawing.Point(74, 109)
        Me.tb_QuadPX.Name = "tb_QuadPX"
        Me.tb_QuadPX.Size = New System.Drawing.Size(53, 20)
        Me.tb_QuadPX.TabIndex = 38
        Me.tb_QuadPX.Text = "0"
        '
        'tb_ClipNameCOB
        '
        Me.tb_ClipNameCOB.Location = New System.Drawing.Point(772, 84)
        Me.tb_ClipNameCOB.Name = "tb_ClipNameCOB"
        Me.tb_ClipNameCOB.Size = New System.Drawing.Size(37, 20)
        Me.tb_ClipNameCOB.TabIndex = 37
        Me.tb_ClipNameCOB.Text = "0.35"
        '
        'tb_ClipNameCOG
        '
        Me.tb_ClipNameCOG.Location = New System.Drawing.Point(727, 84)
        Me.tb_ClipNameCOG.Name = "tb_ClipNameCOG"
        Me.tb_ClipNameCOG.Size = New System.Drawing.Size(39, 20)
        Me.tb_ClipNameCOG.TabIndex = 36
        Me.tb_ClipNameCOG.Text = "0.70"
        '
        'tb_ClipNameCOR
        '
        Me.tb_ClipNameCOR.Location = New System.Drawing.Point(681, 84)
        Me.tb_ClipNameCOR.Name = "tb_ClipNameCOR"
        Me.tb_ClipNameCOR.Size = New System.Drawing.Size(39, 20)
        Me.tb_ClipNameCOR.TabIndex = 35
        Me.tb_ClipNameCOR.Text = "0.77"
        '
        'tb_ClipNameSCZ
        '
        Me.tb_ClipNameSCZ.Location = New System.Drawing.Point(473, 84)
        Me.tb_ClipNameSCZ.Name = "tb_ClipNameSCZ"
        Me.tb_ClipNameSCZ.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipNameSCZ.TabIndex = 34
        Me.tb_ClipNameSCZ.Text = "0.50"
        '
        'tb_ClipNameSCY
        '
        Me.tb_ClipNameSCY.Location = New System.Drawing.Point(428, 84)
        Me.tb_ClipNameSCY.Name = "tb_ClipNameSCY"
        Me.tb_ClipNameSCY.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipNameSCY.TabIndex = 33
        Me.tb_ClipNameSCY.Text = "0.45"
        '
        'tb_ClipNameSCX
        '
        Me.tb_ClipNameSCX.Location = New System.Drawing.Point(380, 84)
        Me.tb_ClipNameSCX.Name = "tb_ClipNameSCX"
        Me.tb_ClipNameSCX.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipNameSCX.TabIndex = 32
        Me.tb_ClipNameSCX.Text = "0.45"
        '
        'tb_ClipNamePZ
        '
        Me.tb_ClipNamePZ.Location = New System.Drawing.Point(206, 84)
        Me.tb_ClipNamePZ.Name = "tb_ClipNamePZ"
        Me.tb_ClipNamePZ.Size = New System.Drawing.Size(53, 20)
        Me.tb_ClipNamePZ.TabIndex = 31
        Me.tb_ClipNamePZ.Text = "0"
        '
        'tb_ClipNamePY
        '
        Me.tb_ClipNamePY.Location = New System.Drawing.Point(140, 84)
        Me.tb_ClipNamePY.Name = "tb_ClipNamePY"
        Me.tb_ClipNamePY.Size = New System.Drawing.Size(53, 20)
        Me.tb_ClipNamePY.TabIndex = 30
        Me.tb_ClipNamePY.Text = "335"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 84)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(52, 13)
        Me.Label26.TabIndex = 91
        Me.Label26.Text = "ClipName"
        '
        'tb_ClipNamePX
        '
        Me.tb_ClipNamePX.Location = New System.Drawing.Point(74, 83)
        Me.tb_ClipNamePX.Name = "tb_ClipNamePX"
        Me.tb_ClipNamePX.Size = New System.Drawing.Size(53, 20)
        Me.tb_ClipNamePX.TabIndex = 29
        Me.tb_ClipNamePX.Text = "200"
        '
        'tb_ClipCOB
        '
        Me.tb_ClipCOB.Location = New System.Drawing.Point(772, 34)
        Me.tb_ClipCOB.Name = "tb_ClipCOB"
        Me.tb_ClipCOB.Size = New System.Drawing.Size(37, 20)
        Me.tb_ClipCOB.TabIndex = 25
        Me.tb_ClipCOB.Text = "1.0"
        '
        'tb_ClipCOG
        '
        Me.tb_ClipCOG.Location = New System.Drawing.Point(727, 34)
        Me.tb_ClipCOG.Name = "tb_ClipCOG"
        Me.tb_ClipCOG.Size = New System.Drawing.Size(39, 20)
        Me.tb_ClipCOG.TabIndex = 24
        Me.tb_ClipCOG.Text = "1.0"
        '
        'tb_ClipCOR
        '
        Me.tb_ClipCOR.Location = New System.Drawing.Point(681, 34)
        Me.tb_ClipCOR.Name = "tb_ClipCOR"
        Me.tb_ClipCOR.Size = New System.Drawing.Size(39, 20)
        Me.tb_ClipCOR.TabIndex = 23
        Me.tb_ClipCOR.Text = "1.0"
        '
        'tb_ClipSIH
        '
        Me.tb_ClipSIH.Location = New System.Drawing.Point(603, 34)
        Me.tb_ClipSIH.Name = "tb_ClipSIH"
        Me.tb_ClipSIH.Size = New System.Drawing.Size(53, 20)
        Me.tb_ClipSIH.TabIndex = 22
        Me.tb_ClipSIH.Text = "600"
        '
        'tb_ClipSTH
        '
        Me.tb_ClipSTH.Location = New System.Drawing.Point(519, 34)
        Me.tb_ClipSTH.Name = "tb_ClipSTH"
        Me.tb_ClipSTH.Size = New System.Drawing.Size(53, 20)
        Me.tb_ClipSTH.TabIndex = 21
        Me.tb_ClipSTH.Text = "800"
        '
        'tb_ClipSCZ
        '
        Me.tb_ClipSCZ.Location = New System.Drawing.Point(473, 34)
        Me.tb_ClipSCZ.Name = "tb_ClipSCZ"
        Me.tb_ClipSCZ.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipSCZ.TabIndex = 20
        Me.tb_ClipSCZ.Text = "1.0"
        '
        'tb_ClipSCY
        '
        Me.tb_ClipSCY.Location = New System.Drawing.Point(428, 34)
        Me.tb_ClipSCY.Name = "tb_ClipSCY"
        Me.tb_ClipSCY.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipSCY.TabIndex = 19
        Me.tb_ClipSCY.Text = "1.0"
        '
        'tb_ClipSCX
        '
        Me.tb_ClipSCX.Location = New System.Drawing.Point(380, 34)
        Me.tb_ClipSCX.Name = "tb_ClipSCX"
        Me.tb_ClipSCX.Size = New System.Drawing.Size(41, 20)
        Me.tb_ClipSCX.TabIndex = 18
        Me.tb_ClipSCX.Text = "-1.0"
        '
        'tb_ClipPZ
        '
        Me.tb_ClipPZ.Location = New System.Drawing.Point(206, 34)
        Me.tb_ClipPZ.Name = "tb_ClipPZ"
        Me.tb_ClipPZ.Size = New System.Drawing.Size(53, 20)
        Me.tb_ClipPZ.TabIndex = 16
        Me.tb_ClipPZ.Text = "0"
        '
        'tb_ClipPY
        '
        Me.tb_ClipPY.Location = New System.Drawing.Point(140, 34)
        Me.tb_ClipPY.Name = "tb_ClipPY"
        Me.tb_ClipPY.Size = New System.Drawing.Size(53, 20)
        Me.tb_ClipPY.TabIndex = 15
        Me.tb_ClipPY.Text = "440"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 34)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 13)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "Clip"
        '
        'tb_ClipPX
        '
        Me.tb_ClipPX.Location = New System.Drawing.Point(74, 33)
        Me.tb_ClipPX.Name = "tb_ClipPX"
        Me.tb_ClipPX.Size = New System.Drawing.Size(53, 20)
        Me.tb_ClipPX.TabIndex = 14
        Me.tb_ClipPX.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(768, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 13)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "Color B"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(724, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 13)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Color G"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(678, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Color R"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(600, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 13)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "SittingHeight"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(516, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 13)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "StandingHeight"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(470, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Scale Z"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(425, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Scale Y"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(377, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Scale X"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(321, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Height Y"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(265, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Width X"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(202, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Z Positrion"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(140, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Y position"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(73, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "X Position"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Item"
        '
        'cb_Manual
        '
        Me.cb_Manual.AutoSize = True
        Me.cb_Manual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cb_Manual.Location = New System.Drawing.Point(7, 318)
        Me.cb_Manual.Name = "cb_Manual"
        Me.cb_Manual.Size = New System.Drawing.Size(104, 17)
        Me.cb_Manual.TabIndex = 0
        Me.cb_Manual.Text = "Expanded Mode"
        Me.cb_Manual.UseVisualStyleBackColor = True
        '
        'btn_Restore
        '
        Me.btn_Restore.AllowDrop = True
        Me.btn_Restore.Enabled = False
        Me.btn_Restore.Location = New System.Drawing.Point(107, 320)
        Me.btn_Restore.Name = "btn_Restore"
        Me.btn_Restore.Size = New System.Drawing.Size(122, 22)
        Me.btn_Restore.TabIndex = 224
        Me.btn_Restore.Text = "Restore Defaults"
        Me.btn_Restore.UseVisualStyleBackColor = True
        Me.btn_Restore.Visible = False
        '
        'SIF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 544)
        Me.Controls.Add(Me.btn_Restore)
        Me.Controls.Add(Me.cb_Manual)
        Me.Controls.Add(Me.GB_MaunualSettings)
        Me.Controls.Add(Me.btn_Copy)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tb_NDigits)
        Me.Controls.Add(Me.tb_SampleName)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tb_SFNumber)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tb_ext)
        Me.Controls.Add(Me.rtb_Scene)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tb_Height)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tb_Width)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tb_FPS)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_BaseName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tb_NImages)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tb_Path)
        Me.Controls.Add(Me.btn_Create)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SIF"
        Me.Text = "SIF"
        Me.GB_MaunualSettings.ResumeLayout(False)
        Me.GB_MaunualSettings.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Create As System.Windows.Forms.Button
    Friend WithEvents tb_Path As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tb_NImages As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tb_BaseName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tb_FPS As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tb_Width As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tb_Height As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rtb_Scene As System.Windows.Forms.RichTextBox
    Friend WithEvents tb_ext As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tb_SFNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tb_SampleName As System.Windows.Forms.TextBox
    Friend WithEvents tb_NDigits As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btn_Copy As System.Windows.Forms.Button
    Friend WithEvents GB_MaunualSettings As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents tb_CameraANG As System.Windows.Forms.TextBox
    Friend WithEvents tb_CameraPZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_CameraPY As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents tb_CameraPX As System.Windows.Forms.TextBox
    Friend WithEvents tb_SpriteHY As System.Windows.Forms.TextBox
    Friend WithEvents tb_SpriteWX As System.Windows.Forms.TextBox
    Friend WithEvents tb_SpritePZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_SpritePY As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents tb_SpritePX As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadHY As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadWX As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadCOB As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadCOG As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadCOR As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadPZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadPY As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tb_QuadPX As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipNameCOB As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipNameCOG As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipNameCOR As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipNameSCZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipNameSCY As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipNameSCX As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipNamePZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipNamePY As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tb_ClipNamePX As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipCOB As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipCOG As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipCOR As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipSIH As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipSTH As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipSCZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipSCY As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipSCX As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipPZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipPY As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tb_ClipPX As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cb_Manual As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents tb_QuadROTZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadROTY As System.Windows.Forms.TextBox
    Friend WithEvents tb_QuadROTX As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents tb_ClipROTZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipROTY As System.Windows.Forms.TextBox
    Friend WithEvents tb_ClipROTX As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tb_CameraTARGZ As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents tb_CameraTARGY As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents tb_CameraTARGX As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents btn_Restore As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents tb_SpriteROTZ As System.Windows.Forms.TextBox
    Friend WithEvents tb_SpriteROTY As System.Windows.Forms.TextBox
    Friend WithEvents tb_SpriteROTX As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label

End Class
