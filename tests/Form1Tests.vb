''' <summary>
''' xUnit tests that open Form1 and check its localized interface: the menu texts, the label's text,
''' font and alignment, and both picture boxes' size mode and top-left pixel colour. WithForm
''' creates and shows the form, runs one test against it, then disposes it and restores the thread's
''' UI culture. One test checks the Japanese start state. The other clicks the radio buttons to
''' switch to English, then Hindi, then back to Japanese.
''' </summary>
Public Class Form1Tests

    Private Shared Function MenuTexts(form As Form) As String()
        ' Only the first top-level menu is read. The result is its caption followed by each
        ' child's caption, with separators appearing as "-".
        Dim file As MenuItem = form.Menu.MenuItems(0)
        Return {file.Text}.Concat(file.MenuItems.Cast(Of MenuItem)().Select(Function(item) item.Text)).ToArray()
    End Function

    Private Shared Sub AssertLanguage(form As Form, menu As String(), text As String, font As String, align As ContentAlignment, mode As PictureBoxSizeMode, colour As Color)
        Assert.Equal(menu, MenuTexts(form))
        Dim label As Label = CType(form.Controls("Label1"), Label)
        Assert.Equal(text, label.Text)
        Assert.Equal(font, label.Font.Name)
        Assert.Equal(align, label.TextAlign)
        For Each name As String In {"PictureBox1", "PictureBox2"}
            Dim picture As PictureBox = CType(form.Controls(name), PictureBox)
            Assert.Equal(mode, picture.SizeMode)
            ' Colours are compared through ToArgb because Color equality also compares named
            ' state, so a named colour would not equal the same ARGB built with FromArgb.
            Assert.Equal(colour.ToArgb(), CType(picture.Image, Bitmap).GetPixel(0, 0).ToArgb())
        Next
    End Sub

    Private Shared Sub AssertJapanese(form As Form)
        AssertLanguage(form, {"ファイル(&F)", "新規作成(&N)", "開く(&O)", "閉じる(&C)", "-", "終了(&X)"}, "こんにちは", "IPAGothic", ContentAlignment.MiddleCenter, PictureBoxSizeMode.StretchImage, Color.FromArgb(200, 30, 45))
    End Sub

    Private Shared Sub WithForm(test As Action(Of Form))
        Dim culture = Threading.Thread.CurrentThread.CurrentUICulture
        Try
            Using form As New Form1()
                form.Show()
                ' Pumping pending messages lets handlers queued by showing the form run before any
                ' assertion.
                Application.DoEvents()
                test(form)
            End Using
        Finally
            ' This runs in Finally so a failed assertion cannot leave the changed UI culture on
            ' the thread for later tests.
            Threading.Thread.CurrentThread.CurrentUICulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub StartsInJapanese()
        WithForm(Sub(form)
                     Assert.Equal("ja", Threading.Thread.CurrentThread.CurrentUICulture.Name)
                     AssertJapanese(form)
                     Dim radios = {"RadioButton1", "RadioButton2", "RadioButton3"}.Select(Function(name) CType(form.Controls(name), RadioButton)).ToArray()
                     Assert.Equal({"Japan", "English", "India"}, radios.Select(Function(radio) radio.Text))
                     Assert.Equal({True, False, False}, radios.Select(Function(radio) radio.Checked))
                     For Each control As Control In form.Controls
                         Assert.True(control.Visible AndAlso control.Enabled, control.Name)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub RadioButtonsSwitchTheLanguage()
        WithForm(Sub(form)
                     CType(form.Controls("RadioButton2"), RadioButton).PerformClick()
                     AssertLanguage(form, {"&File", "&New", "&Open", "&Close", "-", "&Quit"}, "Hello", "DejaVu Serif", ContentAlignment.MiddleLeft, PictureBoxSizeMode.CenterImage, Color.FromArgb(30, 60, 160))
                     CType(form.Controls("RadioButton3"), RadioButton).PerformClick()
                     AssertLanguage(form, {"फ़ाइल", "नया", "खोलें", "बंद करें", "-", "बाहर निकलें"}, "नमस्ते", "Lohit Devanagari", ContentAlignment.MiddleRight, PictureBoxSizeMode.Zoom, Color.FromArgb(240, 140, 20))
                     ' Returning to Japan checks that every setting reverts after the other two
                     ' languages have been applied.
                     CType(form.Controls("RadioButton1"), RadioButton).PerformClick()
                     AssertJapanese(form)
                 End Sub)
    End Sub
End Class
