Public Class LOcoupling
    ' Creating the object for TextTools see file "TextTools.vb"
    Dim TT As New TextTools

    Private Sub LOcoupling_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'This coloors the pict_topbar box that is just under the menu bar
        Me.pict_TopBar.BackColor = TopBarColor
        'This sets the Icon image to the file in \Resources dir - Initialized in Startup Module
        Me.Icon = New Icon(IconFile)
        ' Both lists start at "none", one of the four stages each combo offers.
        Combo_LOconv1Controls.Text = "none"
        Combo_LOconv2Controls.Text = "none"
        'RODEM
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    End Sub

    ''' <summary>
    ''' Stores the chosen item text, such as "conversion3" or "none", in the shared
    ''' LO_conv1_controls setting used elsewhere.
    ''' </summary>
    Private Sub Combo_LOconv1Controls_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_LOconv1Controls.SelectedIndexChanged
        LO_conv1_controls = Combo_LOconv1Controls.Text
    End Sub

    Private Sub Combo_LOconv2Controls_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_LOconv2Controls.SelectedIndexChanged
        LO_conv2_controls = Combo_LOconv2Controls.Text
    End Sub
End Class
