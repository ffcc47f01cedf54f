''' <summary>
''' Panel whose four picture buttons get their real setup in code, replacing the designer's empty
''' sounds and False ActiveOnMask when the panel is built.
''' </summary>
Public Class ucSoundTransparency


    ''' <summary>
    ''' Host form passed to the constructor, kept for the panel's lifetime.
    ''' </summary>
    Dim _myHost As Form1


    ''' <summary>
    ''' InitializeComponent must run first because it creates the four buttons that the lines below
    ''' set up.
    ''' </summary>
    Sub New(ByVal myHostForm As Form1)

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajouter une initialisation quelconque après l'appel InitializeComponent().
        _myHost = myHostForm


        ' With PicOnly set, all three border states set to None and a transparent back color, only
        ' the normal or hover image is drawn.
        DbiButtonST1.Picture = My.Resources.Resources.Click_Lo2
        DbiButtonST1.PictureOver = My.Resources.Resources.Click_Hi2
        DbiButtonST1.PicOnly = True
        DbiButtonST1.BorderType = Dbi.enumBorderType.None
        DbiButtonST1.BorderOver = Dbi.enumBorderType.None
        DbiButtonST1.BorderDown = Dbi.enumBorderType.None
        DbiButtonST1.BackColor = Color.Transparent
        ' Replaces the designer's False, so hover and clicks count only on the visible part of the
        ' picture.
        DbiButtonST1.ActiveOnMask = True
        ' All four buttons share this click and hover sound pair.
        DbiButtonST1.SoundClick = "Ctclick.wav"
        DbiButtonST1.SoundOver = "Whoosh.wav"


        ' Same settings as the first button, with the install image pair.
        DbiButtonST2.Picture = My.Resources.Resources.Instl_Lo2
        DbiButtonST2.PictureOver = My.Resources.Resources.Instl_Hi2
        DbiButtonST2.PicOnly = True
        DbiButtonST2.BorderType = Dbi.enumBorderType.None
        DbiButtonST2.BorderOver = Dbi.enumBorderType.None
        DbiButtonST2.BorderDown = Dbi.enumBorderType.None
        DbiButtonST2.BackColor = Color.Transparent
        DbiButtonST2.ActiveOnMask = True
        DbiButtonST2.SoundClick = "Ctclick.wav"
        DbiButtonST2.SoundOver = "Whoosh.wav"

        DbiButtonST3.Picture = My.Resources.Resources.Setup_Lo2
        DbiButtonST3.PictureOver = My.Resources.Resources.Setup_Hi2
        DbiButtonST3.PicOnly = True
        DbiButtonST3.BorderType = Dbi.enumBorderType.None
        DbiButtonST3.BorderOver = Dbi.enumBorderType.None
        DbiButtonST3.BorderDown = Dbi.enumBorderType.None
        DbiButtonST3.BackColor = Color.Transparent
        DbiButtonST3.ActiveOnMask = True
        DbiButtonST3.SoundClick = "Ctclick.wav"
        DbiButtonST3.SoundOver = "Whoosh.wav"

        DbiButtonST4.Picture = My.Resources.Resources.View_Lo2
        DbiButtonST4.PictureOver = My.Resources.Resources.View_Hi2
        DbiButtonST4.PicOnly = True
        DbiButtonST4.BorderType = Dbi.enumBorderType.None
        DbiButtonST4.BorderOver = Dbi.enumBorderType.None
        DbiButtonST4.BorderDown = Dbi.enumBorderType.None
        DbiButtonST4.BackColor = Color.Transparent
        DbiButtonST4.ActiveOnMask = True
        DbiButtonST4.SoundClick = "Ctclick.wav"
        DbiButtonST4.SoundOver = "Whoosh.wav"


    End Sub

End Class
