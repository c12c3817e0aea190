''' <summary>
''' Generates a text scene description that flips through a numbered sequence of image files, and
''' shows it in rtb_Scene so it can be copied to the clipboard. btn_Create_Click first calls
''' GetManualValues to convert the manual-settings text boxes into the public numeric fields. It
''' then builds the scene into fs from those fields and from the path, base-name, digit and rate
''' boxes. On load, SaveDefaults copies the text boxes into Defaults so RestoreDefaults can put them
''' back later, and the numeric fields pick up restored values only at the next Create.
''' Sample_TextChanged keeps a preview of the first file name up to date as the naming boxes change,
''' and cb_Manual shows or hides the manual settings by resizing the form.
''' </summary>
Public Class SIF
    Public fs As String
    Public ClipPX, ClipPY, ClipPZ As Int16
    Public ClipSCX, ClipSCY, ClipSCZ As Single
    Public ClipSTH, ClipSIH As Single
    Public ClipCOR, ClipCOG, ClipCOB As Single
    Public ClipROTX, ClipROTY, ClipROTZ As Single
    Public ClipNamePX, ClipNamePY, ClipNamePZ As Int16
    Public ClipNameSCX, ClipNameSCY, ClipNameSCZ As Single
    Public ClipNameCOR, ClipNameCOG, ClipNameCOB As Single
    Public QuadPX, QuadPY, QuadPZ, QuadWX, QuadHY As Int16
    Public QuadSTH, QuadSIH As Single
    Public QuadROTX, QuadROTY, QuadROTZ As Single
    Public QuadCOR, QuadCOG, QuadCOB As Single
    Public SpritePX, SpritePY, SpritePZ, SpriteWX, SpriteHY As Int16
    Public SpriteROTX, SpriteROTY, SpriteROTZ As Single
    Public CameraPX, CameraPY, CameraPZ, CameraWX, CameraHY As Int16
    Public CameraTARGX, CameraTARGY, CameraTARGZ As Int16, CameraANG As Single
    ''' <summary>
    ''' Slots 1 through 49 hold text box values in the order SaveDefaults writes them, and slots 0
    ''' and 50 are never written. The sprite rotations sit at 47 to 49, after the camera values at
    ''' 40 to 46.
    ''' </summary>
    Public Defaults(50) As String
    ''' <summary>
    ''' Each assignment converts a text box's string to the field's numeric type through late-bound
    ''' conversion. A non-numeric entry throws InvalidCastException, and a value outside
    ''' -32768..32767 in an Int16 field throws OverflowException. Nothing here catches either one,
    ''' so the error reaches btn_Create_Click, and fields assigned before the failing line keep
    ''' their new values.
    ''' </summary>
    Private Sub GetManualValues()
        ClipPX = tb_ClipPX.Text
        ClipPY = tb_ClipPY.Text
        ClipPZ = tb_ClipPZ.Text
        ClipSCX = tb_ClipSCX.Text
        ClipSCY = tb_ClipSCY.Text
        ClipSCZ = tb_ClipSCZ.Text
        ClipSTH = tb_ClipSTH.Text
        ClipSIH = tb_ClipSIH.Text
        ClipCOR = tb_ClipCOR.Text
        ClipCOG = tb_ClipCOG.Text
        ClipCOB = tb_ClipCOB.Text
        ClipROTX = tb_ClipROTX.Text
        ClipROTY = tb_ClipROTY.Text
        ClipROTZ = tb_ClipROTZ.Text
        ClipNamePX = tb_ClipNamePX.Text
        ClipNamePY = tb_ClipNamePY.Text
        ClipNamePZ = tb_ClipNamePZ.Text
        ClipNameSCX = tb_ClipNameSCX.Text
        ClipNameSCY = tb_ClipNameSCY.Text
        ClipNameSCZ = tb_ClipNameSCZ.Text
        ClipNameCOR = tb_ClipNameCOR.Text
        ClipNameCOG = tb_ClipNameCOG.Text
        ClipNameCOB = tb_ClipNameCOB.Text
        QuadPX = tb_QuadPX.Text
        QuadPY = tb_QuadPY.Text
        QuadPZ = tb_QuadPZ.Text
        QuadWX = tb_QuadWX.Text
        QuadHY = tb_QuadHY.Text
        QuadROTX = tb_QuadROTX.Text
        QuadROTY = tb_QuadROTY.Text
        QuadROTZ = tb_QuadROTZ.Text
        QuadCOR = tb_QuadCOR.Text
        QuadCOG = tb_QuadCOG.Text
        QuadCOB = tb_QuadCOB.Text
        SpritePX = tb_SpritePX.Text
        SpritePY = tb_SpritePY.Text
        SpritePZ = tb_SpritePZ.Text
        SpriteWX = tb_SpriteWX.Text
        SpriteHY = tb_SpriteHY.Text
        SpriteROTX = tb_SpriteROTX.Text
        SpriteROTY = tb_SpriteROTY.Text
        SpriteROTZ = tb_SpriteROTZ.Text
        CameraPX = tb_CameraPX.Text
        CameraPY = tb_CameraPY.Text
        CameraPZ = tb_CameraPZ.Text
        CameraANG = tb_CameraANG.Text
        CameraTARGX = tb_CameraTARGX.Text
        CameraTARGY = tb_CameraTARGY.Text
        CameraTARGZ = tb_CameraTARGZ.Text
    End Sub
    ''' <summary>
    ''' Copies the raw text rather than converted numbers, so RestoreDefaults can write back exactly
    ''' what the boxes held at load. Each box's index must match the one RestoreDefaults reads; for
    ''' example, tb_SpriteROTX uses 47 in both.
    ''' </summary>
    Private Sub SaveDefaults()
        Defaults(1) = tb_ClipPX.Text
        Defaults(2) = tb_ClipPY.Text
        Defaults(3) = tb_ClipPZ.Text
        Defaults(4) = tb_ClipSCX.Text
        Defaults(5) = tb_ClipSCY.Text
        Defaults(6) = tb_ClipSCZ.Text
        Defaults(7) = tb_ClipSTH.Text
        Defaults(8) = tb_ClipSIH.Text
        Defaults(9) = tb_ClipCOR.Text
        Defaults(10) = tb_ClipCOG.Text
        Defaults(11) = tb_ClipCOB.Text
        Defaults(12) = tb_ClipROTX.Text
        Defaults(13) = tb_ClipROTY.Text
        Defaults(14) = tb_ClipROTZ.Text
        Defaults(15) = tb_ClipNamePX.Text
        Defaults(16) = tb_ClipNamePY.Text
        Defaults(17) = tb_ClipNamePZ.Text
        Defaults(18) = tb_ClipNameSCX.Text
        Defaults(19) = tb_ClipNameSCY.Text
        Defaults(20) = tb_ClipNameSCZ.Text
        Defaults(21) = tb_ClipNameCOR.Text
        Defaults(22) = tb_ClipNameCOG.Text
        Defaults(23) = tb_ClipNameCOB.Text
        Defaults(24) = tb_QuadPX.Text
        Defaults(25) = tb_QuadPY.Text
        Defaults(26) = tb_QuadPZ.Text
        Defaults(27) = tb_QuadWX.Text
        Defaults(28) = tb_QuadHY.Text
        Defaults(29) = tb_QuadROTX.Text
        Defaults(30) = tb_QuadROTY.Text
        Defaults(31) = tb_QuadROTZ.Text
        Defaults(32) = tb_QuadCOR.Text
        Defaults(33) = tb_QuadCOG.Text
        Defaults(34) = tb_QuadCOB.Text
        Defaults(35) = tb_SpritePX.Text
        Defaults(36) = tb_SpritePY.Text
        Defaults(37) = tb_SpritePZ.Text
        Defaults(38) = tb_SpriteWX.Text
        Defaults(39) = tb_SpriteHY.Text
        Defaults(47) = tb_SpriteROTX.Text
        Defaults(48) = tb_SpriteROTY.Text
        Defaults(49) = tb_SpriteROTZ.Text
        Defaults(40) = tb_CameraPX.Text
        Defaults(41) = tb_CameraPY.Text
        Defaults(42) = tb_CameraPZ.Text
        Defaults(43) = tb_CameraANG.Text
        Defaults(44) = tb_CameraTARGX.Text
        Defaults(45) = tb_CameraTARGY.Text
        Defaults(46) = tb_CameraTARGZ.Text
    End Sub
    ''' <summary>
    ''' Mirror of SaveDefaults. It changes only the text boxes, and the numeric fields keep whatever
    ''' GetManualValues last read until Create is pressed again.
    ''' </summary>
    Private Sub RestoreDefaults()
        tb_ClipPX.Text = Defaults(1)
        tb_ClipPY.Text = Defaults(2)
        tb_ClipPZ.Text = Defaults(3)
        tb_ClipSCX.Text = Defaults(4)
        tb_ClipSCY.Text = Defaults(5)
        tb_ClipSCZ.Text = Defaults(6)
        tb_ClipSTH.Text = Defaults(7)
        tb_ClipSIH.Text = Defaults(8)
        tb_ClipCOR.Text = Defaults(9)
        tb_ClipCOG.Text = Defaults(10)
        tb_ClipCOB.Text = Defaults(11)
        tb_ClipROTX.Text = Defaults(12)
        tb_ClipROTY.Text = Defaults(13)
        tb_ClipROTZ.Text = Defaults(14)

        tb_ClipNamePX.Text = Defaults(15)
        tb_ClipNamePY.Text = Defaults(16)
        tb_ClipNamePZ.Text = Defaults(17)
        tb_ClipNameSCX.Text = Defaults(18)
        tb_ClipNameSCY.Text = Defaults(19)
        tb_ClipNameSCZ.Text = Defaults(20)
        tb_ClipNameCOR.Text = Defaults(21)
        tb_ClipNameCOG.Text = Defaults(22)
        tb_ClipNameCOB.Text = Defaults(23)

        tb_QuadPX.Text = Defaults(24)
        tb_QuadPY.Text = Defaults(25)
        tb_QuadPZ.Text = Defaults(26)
        tb_QuadWX.Text = Defaults(27)
        tb_QuadHY.Text = Defaults(28)
        tb_QuadROTX.Text = Defaults(29)
        tb_QuadROTY.Text = Defaults(30)
        tb_QuadROTZ.Text = Defaults(31)
        tb_QuadCOR.Text = Defaults(32)
        tb_QuadCOG.Text = Defaults(33)
        tb_QuadCOB.Text = Defaults(34)

        tb_SpritePX.Text = Defaults(35)
        tb_SpritePY.Text = Defaults(36)
        tb_SpritePZ.Text = Defaults(37)
        tb_SpriteWX.Text = Defaults(38)
        tb_SpriteHY.Text = Defaults(39)
        tb_SpriteROTX.Text = Defaults(47)
        tb_SpriteROTY.Text = Defaults(48)
        tb_SpriteROTZ.Text = Defaults(49)
        tb_CameraPX.Text = Defaults(40)
        tb_CameraPY.Text = Defaults(41)
        tb_CameraPZ.Text = Defaults(42)
        tb_CameraANG.Text = Defaults(43)
        tb_CameraTARGX.Text = Defaults(44)
        tb_CameraTARGY.Text = Defaults(45)
        tb_CameraTARGZ.Text = Defaults(46)
    End Sub


    ''' <summary>
    ''' Builds the whole scene in one pass: header comments, the clip, one Texture per image, and
    ''' then a camera block that encloses the quad with its sprites, the clip sprite and the clip
    ''' name sprite. Braces are opened and closed on separate appended lines, so the nesting depends
    ''' on the exact order of these appends.
    ''' </summary>
    Private Sub btn_Create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Create.Click
        GetManualValues()      ' Get and create the  variables for the Clip, Quad and sprite etc.


        Dim Frame As Integer
        Dim pa As String
        Dim nIm As Int16
        Dim SFN As Int16
        Dim dig As String
        Dim S As Double
        ' dig is appended to "D" to form a zero-padding format, so with "3" the number 7 prints as
        ' "007". A non-numeric digit count makes ToString throw FormatException, and SFN and nIm
        ' are converted to Int16 in the same way as the manual fields.
        dig = tb_NDigits.Text
        SFN = tb_SFNumber.Text
        pa = tb_Path.Text

        nIm = tb_NImages.Text   ' # of images to use.
        ' Plain assignment rather than += resets fs, so pressing Create again replaces the
        ' previous scene instead of adding to it.
        fs = "//SIF-scene-image-flip.scn" & vbCrLf & vbCrLf

        fs += "/////////////////////////////////////" & vbCrLf
        fs += "// Image-Flip scene by PixelMaker" & vbCrLf
        fs += "// www.pixelmaker.example" & vbCrLf
        fs += "// " & nIm.ToString("0") & " Images Starting with Image " & pa & "/" & tb_BaseName.Text & SFN.ToString("D" & dig) & tb_ext.Text & vbCrLf
        ' The FPS text is converted to Double for the division. For example, 10 images at 25 gives
        ' 0.4, which the "0.#####" format prints as "0.4".
        fs += "// IPS = " & tb_FPS.Text & " = timing of " & (nIm / tb_FPS.Text).ToString("0.#####") & vbCrLf
        fs += "////////////////////////////////////" & vbCrLf
        ' Create a clips (with the same name) because of the image directory is not remembered from frame to frame.
        fs += "clip {" & vbCrLf & "id: Clip" & vbCrLf
        fs += "deny: table, top, accessories, cage, inout" & vbCrLf & "	}" & vbCrLf
        ' Texture ids count from 1, while file numbers start at SFN. With SFN 5 and dig 3,
        ' Frame001 points to BaseName005 and Frame002 to BaseName006. If nIm is 0 or negative, the
        ' loop runs no times and no textures are written.
        For Frame = 1 To nIm
            fs += "Texture {" & vbCrLf & "	id: Frame" & Frame.ToString("D" & dig) & vbCrLf  ' Create a texture for each image
            fs += "	source: " & pa & "/" & tb_BaseName.Text & (Frame + SFN - 1).ToString("D" & dig) & tb_ext.Text & vbCrLf
            fs += "	}" & vbCrLf
        Next
        ' The camera brace opened here stays open until the closing line near the end, so the quad
        ' and both clip sprites are written inside it.
        fs += vbCrLf & "camera   {"
        fs += vbCrLf & "	type: 3D"
        fs += vbCrLf & "	 angle: " & CameraANG.ToString("0.00")               '   Create the Camera
        fs += vbCrLf & "	 pos: " & CameraPX.ToString("0") & ", " & CameraPY.ToString("0") & ", " & CameraPZ.ToString("0")
        fs += vbCrLf & "	 target: " & CameraTARGX.ToString("0") & ", " & CameraTARGY.ToString("0") & ", " & CameraTARGZ.ToString("0")
        fs += vbCrLf & "quad {  "
        fs += vbCrLf & "	size: " & QuadWX.ToString("0") & "," & QuadHY.ToString("0") & "" '  Create a Quad object. ////////////////////////////////////////////////////////////////////////////
        fs += vbCrLf & "	pos: " & QuadPX.ToString("0") & ", " & QuadPY.ToString("0") & ", " & QuadPZ.ToString("0")
        fs += vbCrLf & "	rot: " & QuadROTX.ToString("0.00") & ", " & QuadROTY.ToString("0.00") & ", " & QuadROTZ.ToString("0.00")
        fs += vbCrLf & "	color: " & QuadCOR.ToString("0.00") & ", " & QuadCOG.ToString("0.00") & ", " & QuadCOB.ToString("0.00")
        fs += vbCrLf & "	opacity: 1.0"
        ' The last image is written first and is not animated, with opacity equal to nIm; its
        ' animate line is emitted only as a script comment.
        fs += vbCrLf & " sprite {" '  frame from last one
        fs += vbCrLf & "	source: Frame" & nIm.ToString("D" & dig)
        fs += vbCrLf & "	size: " & SpriteWX.ToString("0") & "," & SpriteHY.ToString("0") & ""  ' Create a sprite for the last image
        fs += vbCrLf & "	pos: " & SpritePX.ToString("0") & ", " & SpritePY.ToString("0") & ", " & SpritePZ.ToString("0")
        fs += vbCrLf & "	rot: " & SpriteROTX.ToString("0.00") & ", " & SpriteROTY.ToString("0.00") & ", " & SpriteROTZ.ToString("0.00")
        fs += vbCrLf & "	opacity: " & nIm.ToString("0.00")
        fs += vbCrLf & "    //animate: 3, Loopforward, linear, opacity, -30.0"
        fs += vbCrLf & "	}  // end of Sprite " & nIm.ToString("D" & dig)
        ' The remaining images follow in descending order, so for nIm 4 the sprites appear as
        ' Frame004, Frame003, Frame002, Frame001. With nIm 1 this loop writes nothing.
        For Frame = nIm - 1 To 1 Step -1
            fs += vbCrLf & " sprite {" '  frame from last one
            fs += vbCrLf & "	source: Frame" & Frame.ToString("D" & dig)

            fs += vbCrLf & "	size: " & SpriteWX.ToString("0") & "," & SpriteHY.ToString("0") & ""  '  for every other image create spite objects
            fs += vbCrLf & "	pos: " & SpritePX.ToString("0") & ", " & SpritePY.ToString("0") & ", " & SpritePZ.ToString("0")
            fs += vbCrLf & "	rot: " & SpriteROTX.ToString("0.0") & ", " & SpriteROTY.ToString("0.0") & ", " & SpriteROTZ.ToString("0.0")
            ' Each sprite's starting opacity is its frame number, so Frame003 starts at 3.00 and
            ' Frame001 at 1.00.
            fs += vbCrLf & "	opacity: " & Frame.ToString("0.00")
            ' S is the same for every sprite: nIm divided by FPS, so 4 images at 2 FPS gives 2.
            ' The "#.#####" format has no required leading digit, so 0.4 prints as ".4", unlike
            ' the header, which prints "0.4". The animate line pairs S with the negated image
            ' count.
            S = nIm / tb_FPS.Text
            fs += vbCrLf & "   animate: " & S.ToString("#.#####") & ", Loopforward, linear, opacity,  -" & nIm.ToString("0.0")
            fs += vbCrLf & "	}  // end of Sprite " & Frame.ToString("D" & dig)
        Next
        ' Closes the quad opened above and leaves the camera open for the clip sprites.
        fs += vbCrLf & "}// end quad"
        ' Both clip sprites use source Clip, which is the clip declared near the top of the scene.
        fs += vbCrLf & "clipSprite {" '  Clip sprite for a clip
        fs += vbCrLf & "	   pos: " & ClipPX.ToString("0") & ", " & ClipPY.ToString("0") & ", " & ClipPZ.ToString("0")
        fs += vbCrLf & "	   rot: " & ClipROTX.ToString("0.00") & ", " & ClipROTY.ToString("0.00") & ", " & ClipROTZ.ToString("0.00")
        fs += vbCrLf & "	   standingHeight: " & ClipSTH.ToString("0")
        fs += vbCrLf & "	   sittingHeight: " & ClipSIH.ToString("0")
        fs += vbCrLf & "	   source: Clip"
        fs += vbCrLf & "	   scale: " & ClipSCX.ToString("0.00") & ", " & ClipSCY.ToString("0.00") & ", " & ClipSCZ.ToString("0.00")
        fs += vbCrLf & "       color: " & ClipCOR.ToString("0.00") & ", " & ClipCOG.ToString("0.00") & ", " & ClipCOB.ToString("0.00")
        fs += vbCrLf & "}  // End of ClipSprite"
        'Create Clip's name on a sprite ////////////////////
        fs += vbCrLf & "clipNamesprite {"
        fs += vbCrLf & "pos: " & ClipNamePX.ToString("0") & ", " & ClipNamePY.ToString("0") & ", " & ClipNamePZ.ToString("0")
        fs += vbCrLf & "scale: " & ClipNameSCX.ToString("0.00") & ", " & ClipNameSCY.ToString("0.00") & ", " & ClipNameSCZ.ToString("0.00")
        fs += vbCrLf & "source: Clip"
        fs += vbCrLf & "color: " & ClipNameCOR.ToString("0.00") & ", " & ClipNameCOG.ToString("0.00") & ", " & ClipNameCOB.ToString("0.00")
        fs += vbCrLf & "	}  // End of clipNamesprite"
        ' Only the next line carries the closing brace for the camera; the lines around it are
        ' script comments.
        fs += vbCrLf & "// Close the Camera"
        fs += vbCrLf & "    } // Close the Scene Camera"
        fs += vbCrLf & "// if it's not in the Camera strange things happen"

        ' The text box receives the finished string once, after all the appends.
        rtb_Scene.Text = fs
    End Sub
    ''' <summary>
    ''' Runs on every change in the naming boxes. Partial input, such as a non-numeric start number
    ''' or digit count, throws during conversion or formatting, and the empty Catch then leaves the
    ''' previous preview in place until the input parses again. The name uses the same layout as the
    ''' first texture source in btn_Create_Click, so it shows the file that Frame001 will use.
    ''' </summary>
    Private Sub Sample_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_NDigits.TextChanged, tb_SFNumber.TextChanged, tb_Path.TextChanged, tb_BaseName.TextChanged, tb_ext.TextChanged

        Try
            Dim SFN As Int16
            Dim dig As String
            SFN = tb_SFNumber.Text
            dig = tb_NDigits.Text
            Dim S As String
            S = tb_Path.Text & "/" & tb_BaseName.Text & SFN.ToString("D" & dig)
            S = S & (tb_ext.Text)
            tb_SampleName.Text = S
        Catch

        End Try


    End Sub

    Private Sub btn_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Copy.Click
        ' Clipboard.SetText throws on an empty string, so nothing is copied until a scene has been
        ' created.
        If rtb_Scene.Text <> "" Then
            Clipboard.SetText(rtb_Scene.Text)
        End If
    End Sub
    ''' <summary>
    ''' The two heights go with the group's visibility: 585 shows the manual settings and 380 hides
    ''' them. SIF_Load sets 380 to match the unchecked state, and the Restore button is shown and
    ''' enabled only together with the group.
    ''' </summary>
    Private Sub cb_Manual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Manual.CheckedChanged
        Try
            If cb_Manual.Checked Then
                Me.Height = 585 : GB_MaunualSettings.Visible = True
                btn_Restore.Visible = True
                btn_Restore.Enabled = True
            Else
                Me.Height = 380 : GB_MaunualSettings.Visible = False
                btn_Restore.Visible = False
                btn_Restore.Enabled = False
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' SaveDefaults runs here, before the user can edit anything, so Defaults holds the values the
    ''' boxes start with.
    ''' </summary>
    Private Sub SIF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Height = 380
        SaveDefaults()
    End Sub

    ''' <summary>
    ''' Restoring does not rebuild the scene; Create must be pressed again for the restored values
    ''' to be used.
    ''' </summary>
    Private Sub btn_Restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Restore.Click
        RestoreDefaults()
    End Sub
End Class
