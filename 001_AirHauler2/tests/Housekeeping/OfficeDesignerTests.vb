''' <summary>
''' The Office Designer (Options ▸ Office Designer, frmMain.mnu_do_office_designer) makes a
''' template zip that the Office screen (frmOfficeTest) opens as the company's office.
''' </summary>
Public Class OfficeDesignerTests
    <Fact>
    Public Sub ATemplateSavedInTheDesignerOpensAsTheOffice()
        NewCompany()
        Dim picture As String = Path.Combine(Path.GetTempPath(), "ah2-office-" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(640, 400)
            b.Save(picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim template As String = Path.Combine(BinDir, "Office", "Test Office " & Guid.NewGuid().ToString("N") & ".zip")
        Dim areaCentre As Drawing.PointF
        Dim office As frmOfficeTest = Nothing
        Try
            Answer(Of frmOfficeDesigner)(Sub(d)
                                             d.TextEdit1.Text = "Test Office"
                                             ' Both dialogs open on the templates' folder, which holds no pictures: Mono's
                                             ' file view makes picture thumbnails on a thread that can deadlock with the
                                             ' dialog's closing.
                                             d.OpenFileDialog1.InitialDirectory = Path.GetDirectoryName(template)
                                             d.SaveFileDialog1.InitialDirectory = Path.GetDirectoryName(template)
                                             AnswerFileDialog(picture)
                                             ClickItem(d.BarButtonItem1)
                                             Answer(Of frmDesignerDialog)(Sub(a)
                                                                              a.ComboBoxEdit1.SelectedIndex = 3
                                                                              a.SimpleButton1.PerformClick()
                                                                          End Sub)
                                             ClickItem(d.BarButtonItem2)
                                             ' A new area is 200 pixels square from the picture's centre.
                                             areaCentre = New Drawing.PointF(0.5F + 100.0F / d.PictureEdit1.Width, 0.5F + 100.0F / d.PictureEdit1.Height)
                                             AnswerFileDialog(template)
                                             ClickItem(d.BarButtonItem5)
                                             d.Close()
                                         End Sub)
            myMainForm.mnu_do_office_designer()
            Assert.True(File.Exists(template))

            Env_Save_Value("OfficeTemplate", Path.GetFileName(template))
            office = New frmOfficeTest
            office.Show()
            PumpUntil(Function() office.PictureEdit1.Image IsNot Nothing)
            Assert.Equal(New Drawing.Size(640, 400), office.PictureEdit1.Image.Size)

            ' The area keeps its place on the picture and names the screen it opens.
            Dim p As New Drawing.Point(CInt(areaCentre.X * office.PictureEdit1.Width), CInt(areaCentre.Y * office.PictureEdit1.Height))
            Dim caption As String = office.LabelControl1.Text
            Cursor.Position = office.PictureEdit1.PointToScreen(p)
            PumpUntil(Function() office.LabelControl1.Text <> caption, 3)
            Assert.Equal("Fleet", office.LabelControl1.Text)
        Finally
            If office IsNot Nothing Then office.Close()
            File.Delete(picture)
            File.Delete(template)
        End Try
    End Sub
End Class
