' All tests sit in this one class, so xunit runs them in one collection, one after the other,
' on the one display that the forms share.
Public Class SIFTests
    ''' <summary>
    ''' Shows the form before returning it, because WinForms reports Visible as False for controls
    ''' on a form that is not shown, so the visibility checks need this; each test disposes the form
    ''' through Using.
    ''' </summary>
    Private Shared Function Shown() As SIF
        Dim f As New SIF()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Fills the image-sequence boxes: frames start at 5, padded to 3 digits, so the frames are
    ''' named shot005.png, shot006.png and so on under img, at 6 FPS.
    ''' </summary>
    Private Shared Sub SetImages(f As SIF, nImages As String)
        f.tb_Path.Text = "img"
        f.tb_NImages.Text = nImages
        f.tb_SFNumber.Text = "5"
        f.tb_NDigits.Text = "3"
        f.tb_BaseName.Text = "shot"
        f.tb_ext.Text = ".png"
        f.tb_FPS.Text = "6"
    End Sub

    <Fact>
    Public Sub Start_IsCollapsedWithManualSettingsHidden()
        Using f = Shown()
            ' 380 is the collapsed height; checking Manual grows the form to 585.
            Assert.Equal(380, f.Height)
            Assert.False(f.GB_MaunualSettings.Visible)
            Assert.False(f.btn_Restore.Visible)
            Assert.False(f.btn_Restore.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SampleName_FollowsTypingAndKeepsLastGoodName()
        Using f = Shown()
            f.tb_Path.Text = "shots"
            f.tb_SFNumber.Text = "42"
            f.tb_NDigits.Text = "5"
            f.tb_BaseName.Text = "cam"
            f.tb_ext.Text = ".png"
            ' The start number 42 is padded to the 5 digits in NDigits, giving 00042, and joined
            ' to the path with a slash.
            Assert.Equal("shots/cam00042.png", f.tb_SampleName.Text)
            ' An empty start number cannot form a name, so the box keeps the last name that was
            ' built.
            f.tb_SFNumber.Text = ""
            Assert.Equal("shots/cam00042.png", f.tb_SampleName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CreateScene_WritesTexturesSpritesAndManualSettings()
        Using f = Shown()
            SetImages(f, "3")
            f.tb_CameraPX.Text = "7"
            f.tb_CameraANG.Text = "30.5"
            f.tb_QuadWX.Text = "800"
            f.tb_SpriteROTX.Text = "12.5"
            f.tb_ClipPX.Text = "9"
            f.tb_ClipNamePX.Text = "11"
            f.btn_Create.PerformClick()
            ' Carriage returns are stripped so the checks below can match on LF line breaks alone.
            Dim scene = f.rtb_Scene.Text.Replace(vbCr, "")

            Assert.Contains("// IPS = 6 = timing of 0.5", scene)
            ' Frame001 maps to the start number 5. Frame003 maps to 5 + 2 = 7, padded to 007.
            Assert.Contains("id: Frame001" & vbLf & vbTab & "source: img/shot005.png", scene)
            Assert.Contains("id: Frame003" & vbLf & vbTab & "source: img/shot007.png", scene)
            ' Sprites are written newest first: Frame003, then Frame002, then Frame001.
            Dim last = scene.IndexOf("source: Frame003"), second = scene.IndexOf("source: Frame002")
            Assert.True(last < second AndAlso second < scene.IndexOf("source: Frame001"))
            Assert.True(scene.IndexOf("   animate: .5, Loopforward, linear, opacity,  -3.0") > second)
            ' Three images give exactly two animate lines, one fewer than the image count; the
            ' single-image test below gives none.
            Assert.Equal(2, scene.Split({"   animate: "}, StringSplitOptions.None).Length - 1)
            ' The angle is written with two decimals, so 30.5 becomes 30.50, and camera X 7 leads
            ' the position.
            Assert.Contains("angle: 30.50" & vbLf & vbTab & " pos: 7, 0, 1200", scene)
            ' Quad width 800 replaces the width while the height stays 1080.
            Assert.Contains("size: 800,1080", scene)
            ' Only the Frame003 sprite carries the rotation, 12.5 written as 12.50 with the other
            ' axes at 0.00.
            Assert.Contains("source: Frame003" & vbLf & vbTab & "size: 1920,1080" & vbLf & vbTab & "pos: 0, 0, -100" & vbLf & vbTab & "rot: 12.50, 0.00, 0.00", scene)
            Assert.Contains("pos: 9, 440, 0", scene)
            Assert.Contains("pos: 11, 335, 0", scene)
            Assert.Contains("End of clipNamesprite" & vbLf & "// Close the Camera" & vbLf & "    } // Close the Scene Camera", scene)

            ' A second click gives identical text, so Create replaces the scene rather than
            ' appending to it.
            Dim first = f.rtb_Scene.Text
            f.btn_Create.PerformClick()
            Assert.Equal(first, f.rtb_Scene.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyToClipboard_CopiesTheSceneAndNothingWithoutOne()
        Using f = Shown()
            Clipboard.SetText("left as it was")
            ' With no scene yet, Copy leaves the clipboard untouched.
            f.btn_Copy.PerformClick()
            Assert.Equal("left as it was", Clipboard.GetText())
            f.btn_Create.PerformClick()
            f.btn_Copy.PerformClick()
            Assert.Equal(f.rtb_Scene.Text, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub ExpandedMode_ShowsAndHidesManualSettings()
        Using f = Shown()
            f.cb_Manual.Checked = True
            Assert.Equal(585, f.Height)
            Assert.True(f.GB_MaunualSettings.Visible)
            Assert.True(f.btn_Restore.Visible AndAlso f.btn_Restore.Enabled)
            f.cb_Manual.Checked = False
            Assert.Equal(380, f.Height)
            Assert.False(f.GB_MaunualSettings.Visible)
            Assert.False(f.btn_Restore.Visible OrElse f.btn_Restore.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RestoreDefaults_PutsTheDesignerValuesBack()
        Using f = Shown()
            f.cb_Manual.Checked = True
            ' Records the designer text of every text box in the manual group before overwriting
            ' it, so Restore can be compared against it.
            Dim boxes = f.GB_MaunualSettings.Controls.OfType(Of TextBox)().ToList()
            Dim designer = boxes.Select(Function(b) b.Text).ToList()
            For Each b In boxes
                b.Text = "99"
            Next
            f.btn_Restore.PerformClick()
            Assert.Equal(designer, boxes.Select(Function(b) b.Text).ToList())
        End Using
    End Sub

    <Fact>
    Public Sub CreateScene_OneImageWritesNoAnimatedSprite()
        Using f = Shown()
            SetImages(f, "1")
            f.btn_Create.PerformClick()
            Assert.Contains("source: Frame001", f.rtb_Scene.Text)
            Assert.DoesNotContain("   animate: ", f.rtb_Scene.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CreateScene_BadBoxThrowsAndLeavesTheScene()
        Using f = Shown()
            ' Builds a scene from the designer values first, so the failing clicks can be shown to
            ' leave it unchanged.
            f.btn_Create.PerformClick()
            Dim scene = f.rtb_Scene.Text
            f.tb_CameraANG.Text = "wide"
            ' Both the non-numeric angle and the empty image count throw InvalidCastException
            ' before any output is written.
            Assert.Throws(Of InvalidCastException)(Sub() f.btn_Create.PerformClick())
            f.tb_CameraANG.Text = "45.0"
            f.tb_NImages.Text = ""
            Assert.Throws(Of InvalidCastException)(Sub() f.btn_Create.PerformClick())
            Assert.Equal(scene, f.rtb_Scene.Text)
        End Using
    End Sub
End Class
