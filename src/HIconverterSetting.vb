''' <summary>
''' Saves a language choice to settings.hic in the application's startup folder and sets the shared
''' IDIOMA variable to match, then closes the form. The save button is hidden or shown to follow
''' CheckBox1.
''' </summary>
Public Class HIconverterSetting

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim miRuta As String

        miRuta = Application.StartupPath & "\settings.hic"

        ' Passing False overwrites any existing file, so it holds only the latest choice.
        Dim escribo As New System.IO.StreamWriter(miRuta, False)

        If RadioButton1.Checked = True Then
            escribo.WriteLine("1")
            escribo.Close()
            IDIOMA = "ESPANOL"

        End If

        ' Only one of the two branches runs, so the writer is closed once. Any state other than
        ' RadioButton1 checked, including no selection, is saved as "2" and "INGLES".
        If RadioButton1.Checked = False Then
            escribo.WriteLine("2")
            escribo.Close()
            IDIOMA = "INGLES"

        End If

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub HIconverterSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load



    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Button1's visibility always matches the checkbox, so saving is possible only while
        ' CheckBox1 is checked.
        If CheckBox1.Checked = True Then
            Me.Button1.Visible = True

        ElseIf CheckBox1.Checked = False Then
            Me.Button1.Visible = False
        End If

    End Sub
End Class
