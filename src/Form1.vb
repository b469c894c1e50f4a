''' <summary>
''' Form whose three radio buttons switch the running thread's UI culture and then re-read the
''' form's localized resources to relabel its menus, a label and two picture boxes. The handler runs
''' on both check and uncheck, so one switch reloads resources twice. Only the checked button
''' changes the culture, and every reload uses whatever culture is current.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged
        Dim radio As RadioButton = CType(sender, RadioButton) ' sender と同じ
        ' Used when the button's text matches none of the cases below.
        Dim lang As String = "ja"

        ' The button being unchecked raises this event too, and skipping it here stops it from
        ' overriding the new culture.
        If radio.Checked Then
            Select Case radio.Text
                Case "Japan"
                    lang = "ja"
                Case "English"
                    lang = "en"
                Case "India"
                    lang = "hi"
            End Select
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        End If

        '現在のカルチャのリソースファイルを読み込んで適用する
        Dim rm As System.Resources.ResourceManager = _
         New System.Resources.ResourceManager(GetType(Form1))

        ' GetString and GetObject with no culture argument look up CurrentUICulture and fall back
        ' to the neutral resources when a culture or key is missing.
        mnuFile.Text = rm.GetString("mnuFile.Text")
        mnuFileNew.Text = rm.GetString("mnuFileNew.Text")
        mnuFileOpen.Text = rm.GetString("mnuFileOpen.Text")
        mnuFileClose.Text = rm.GetString("mnuFileClose.Text")
        mnuFileQuit.Text = rm.GetString("mnuFileQuit.Text")
        With Label1
            .Font = CType(rm.GetObject("Label1.Font"), Font)
            .Text = CStr(rm.GetObject("Label1.Text"))
            .TextAlign = CType(rm.GetObject("Label1.TextAlign"), ContentAlignment)
        End With
        With PictureBox1
            .SizeMode = CType(rm.GetObject("PictureBox1.SizeMode"), PictureBoxSizeMode)
            .Image = CType(rm.GetObject("PictureBox1.Image"), Image)
        End With
        With PictureBox2
            .SizeMode = CType(rm.GetObject("PictureBox2.SizeMode"), PictureBoxSizeMode)
            .Image = CType(rm.GetObject("PictureBox2.Image"), Image)
        End With

    End Sub
End Class
