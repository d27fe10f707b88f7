Public Class frmAbout

    ''' <summary>
    ''' Each label is filled from the assembly's metadata and Misc.VInfo at load time, and the two
    ''' rich-text boxes are filled from RTF resources, so the dialog shows what the running build
    ''' carries.
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblAppTitle.Text = My.Application.Info.Title
        lblProduct.Text = My.Application.Info.ProductName
        lblVersion.Text = My.Application.Info.Version.ToString
        lblRelease.Text = Misc.VInfo
        lblAuthor.Text = My.Application.Info.CompanyName
        ' Location is the full file path of the loaded assembly, which shows the user which copy
        ' is running.
        lblPath.Text = System.Reflection.Assembly.GetExecutingAssembly.Location
        rtbLicense.Rtf = My.Resources.LicenseInfo
        rtbAbout.Rtf = My.Resources.AboutInfo
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Close()
    End Sub

    ''' <summary>
    ''' Each picture or panel click handler below passes its web address to Process.Start, which
    ''' opens it with the shell's default handler. The empty Catch discards any launch failure, so
    ''' the dialog stays open and nothing is reported.
    ''' </summary>
    Private Sub picNet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNet.Click
        Try
            Process.Start("http://msdn2.microsoft.com/en-us/netframework/default.aspx")
        Catch
        End Try
    End Sub

    Private Sub picĐTools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picĐTools.Click
        Try
            Process.Start("http://tools.example/")
        Catch
        End Try
    End Sub

    Private Sub picIco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picIco.Click
        Try
            Process.Start("http://dictionary.example/")
        Catch
        End Try
    End Sub

    Private Sub picCodePlex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCodePlex.Click
        Try
            Process.Start("http://www.codeplex.com")
        Catch
        End Try
    End Sub

    Private Sub picVS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVS.Click
        Try
            Process.Start("http://msdn2.microsoft.com/en-us/vstudio/default.aspx")
        Catch
        End Try
    End Sub

    Private Sub flpVista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flpVista.Click
        Try
            Process.Start("http://www.microsoft.com/windows/products/windowsvista/default.mspx")
        Catch
        End Try
    End Sub

    Private Sub flpXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flpXP.Click
        Try
            Process.Start("http://www.microsoft.com/windows/products/windowsxp/default.mspx")
        Catch
        End Try
    End Sub

    Private Sub picSQLCE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSQLCE.Click
        Try
            Process.Start("http://msdn2.microsoft.com/en-us/sql/bb204609.aspx")
        Catch
        End Try
    End Sub

    Private Sub picXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picXML.Click
        Try
            Process.Start("http://www.w3.org/XML/")
        Catch
        End Try
    End Sub

    Private Sub picMSDNAA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMSDNAA.Click
        Try
            Process.Start("http://msdn2.microsoft.com/en-us/academic/default.aspx")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The step sign for the fade, +1 or -1, is kept across ticks so the opacity keeps moving one
    ''' way until it reaches a bound.
    ''' </summary>
    Dim dir As SByte = 1
    Private Sub tmrOpa_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOpa.Tick
        ' The bounds 0.4 and 0.99 bracket the fade. When the current value is at or past either
        ' bound, the sign flips before the step. For example, at 0.40 with dir -1, dir becomes +1
        ' and the next value is 0.41.
        If Opacity >= 0.99 OrElse Opacity <= 0.4 Then
            dir *= -1
        End If
        ' Each tick moves the opacity by 0.01, so one sweep between the bounds takes about 59
        ' ticks.
        Opacity += dir * 0.01
    End Sub
End Class
