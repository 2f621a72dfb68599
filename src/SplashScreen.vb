''' <summary>
''' Loads Customer, then either sizes the form to the picture box and uses its image as the
''' background, or hides the box; a button shows the dongle serial number.
''' </summary>
Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LoadCustomer()
        If Customer.Name = "AM" Then
            Me.Width = Me.PictureBoxFABRICAM.Width
            Me.Height = Me.PictureBoxFABRICAM.Height
            Me.BackgroundImage = Me.PictureBoxFABRICAM.Image
        Else
            Me.PictureBoxFABRICAM.Visible = False
        End If
        Me.Text = Customer.GeneralDescription
    End Sub
    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub



    Private Sub BtnSerialNumber_Click(sender As Object, e As EventArgs) Handles BtnSerialNumber.Click
        ' Any exception from the read leaves the text box unchanged and shows a warning instead.
        Try
            TxtSerialNumber.Text = Read_Dongle_SerNr()
        Catch ex As Exception
            MsgBox("Fabricam application must be installed before", MsgBoxStyle.Exclamation)
        End Try
    End Sub


End Class
