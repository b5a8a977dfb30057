Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim ApplicationTitle As String
        ' With no assembly title set, the title falls back to the assembly name.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", ApplicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Application Version {0}", My.Application.Info.Version.ToString)
        Me.LabelDriverVersion.Text = My.Application.Info.Copyright
        ' Driver, DLL version
        Dim Version As Integer
        Version = bd.GetDllVersion()
        ' The DLL version packs three bytes: bits 16-23 major, 8-15 minor, 0-7 release, so
        ' 0x010203 shows as 1.2.3.
        LabelDLLVersion.Text = String.Format("DLL Version {0}.{1}.{2}", (Version >> 16) And 255, (Version >> 8) And 255, Version And 255)
        ' Get Driver version.
        ' The driver version is a decimal number whose hundreds, tens and units
        ' digits give the major, minor and release numbers.
        Version = bd.GetDriverVersion()
        ' A zero result is reported as the board not being open, so version 0.0.0 is never shown.
        If Version = 0 Then
            LabelDriverVersion.Text = "Driver Version: board must be open"
        Else
            ' For example, 312 shows as 3.1.2; each part is masked to the range 0-15.
            LabelDriverVersion.Text = String.Format("Driver Version {0}.{1}.{2}", (Version \ 100) And 15, ((Version Mod 100) \ 10) And 15, (Version Mod 10) And 15)
        End If
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LabelDLLVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelDLLVersion.Click

    End Sub

End Class
