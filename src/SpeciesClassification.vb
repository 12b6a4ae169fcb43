' Turns a bird, identified by its CommonID in the shared dataset's tblBird, into a picture
' category and then into an ImageList index. The Integer overload of GetPictureID reads the bird's
' row and picks a Japanese or Latin order name. The string overload maps that name to a
' BirdPicture value. GetBirdImageIndex then turns the value into an image key looked up in the
' caller's ImageList.
Imports System
Imports System.Windows.Forms

Public Class SpeciesClassification
    ''' <summary>
    ''' Set once in the constructor and only read here, so lookups always see the dataset's current
    ''' rows.
    ''' </summary>
    Private ds As BJDataSet
    Sub New(ByRef _ds As BJDataSet)
        ds = _ds
    End Sub

    ''' <summary>
    ''' Overload resolution picks this version for an Integer argument and the one below for a
    ''' BirdPicture value. Both return IndexOfKey's result, which is -1 when the list has no image
    ''' with that key.
    ''' </summary>
    Function GetBirdImageIndex(ByVal commonID As Integer, ByRef imageList As ImageList) As Integer
        Return GetBirdImageIndex(GetPictureID(commonID), imageList)
    End Function

    Function GetBirdImageIndex(ByVal birdPicture As BirdPicture, ByRef imageList As ImageList) As Integer
        ' Each listed category looks up a key spelled like its enum name. FLAMINGO, TROGON and
        ' OTHERS have no case, so they fall to "WHITE". For example, PELICAN looks up "PELICAN",
        ' while FLAMINGO looks up "WHITE".
        Select Case birdPicture
            Case BirdPicture.ABI
                Return imageList.Images.IndexOfKey("ABI")
            Case BirdPicture.GANKAMO
                Return imageList.Images.IndexOfKey("GANKAMO")
            Case BirdPicture.KAITSUBURI
                Return imageList.Images.IndexOfKey("KAITSUBURI")
            Case BirdPicture.SUZUME
                Return imageList.Images.IndexOfKey("SUZUME")
            Case BirdPicture.MIZUNAGIDORI
                Return imageList.Images.IndexOfKey("MIZUNAGIDORI")
            Case BirdPicture.KOUNOTORI
                Return imageList.Images.IndexOfKey("KOUNOTORI")
            Case BirdPicture.CHIDORI
                Return imageList.Images.IndexOfKey("CHIDORI")
            Case BirdPicture.FUKUROU
                Return imageList.Images.IndexOfKey("FUKUROU")
            Case BirdPicture.TSURU
                Return imageList.Images.IndexOfKey("TSURU")
            Case BirdPicture.WASHITAKA
                Return imageList.Images.IndexOfKey("WASHITAKA")
            Case BirdPicture.AMATSUBAME
                Return imageList.Images.IndexOfKey("AMATSUBAME")
            Case BirdPicture.BUPPOUSOU
                Return imageList.Images.IndexOfKey("BUPPOUSOU")
            Case BirdPicture.HATO
                Return imageList.Images.IndexOfKey("HATO")
            Case BirdPicture.HOTOTOGISU
                Return imageList.Images.IndexOfKey("HOTOTOGISU")
            Case BirdPicture.KIJI
                Return imageList.Images.IndexOfKey("KIJI")
            Case BirdPicture.KITSUTSUKI
                Return imageList.Images.IndexOfKey("KITSUTSUKI")
            Case BirdPicture.YOTAKA
                Return imageList.Images.IndexOfKey("YOTAKA")
            Case BirdPicture.PELICAN
                Return imageList.Images.IndexOfKey("PELICAN")
            Case Else
                Return imageList.Images.IndexOfKey("WHITE")
        End Select
    End Function

    ''' <summary>
    ''' Looks up the row by CommonID in each branch, so a CommonID with no row fails on the first
    ''' Item access.
    ''' </summary>
    Function GetPictureID(ByVal commonID As Integer) As BirdPicture
        Dim orderName As String
        ' Example: a bird with a Japanese name and JPMoku "スズメ目" yields SUZUME. A bird whose
        ' JPName is "n/a" and whose Order is "PASSERIFORMES" also yields SUZUME.
        If ds.tblBird.FindByCommonID(commonID).Item("JPName") <> "n/a" Then
            'if the bird itself has Japanese name, retreive the 'Moku' level Japanese 
            'name of this bird.
            orderName = CType(ds.tblBird.FindByCommonID(commonID).Item("JPMoku"), String)
        Else
            'If not, search by Order level of USMoku
            'old algorithm was to find Japanese moku name  by seaching "Order" table
            'in ds.tblBird.FindbyCommonID(commonID).... but this doesn't work as I
            'allow divergence from IOA list. (i.e. Pigeon to the other category than
            'order Columbiformes. so  I decided to find JPMoku by searching
            'the "Order" value of the given bird item.

            orderName = CType(ds.tblBird.FindByCommonID(commonID).Item("Order"), String)
        End If

        ' The chosen name may be Japanese or Latin, and the string overload accepts both forms for
        ' every order it knows.
        Return GetPictureID(orderName)
    End Function

    Function GetPictureID(ByVal OrderName As String) As BirdPicture
        ' Each case lists the Japanese order name and the uppercase Latin one side by side. Any
        ' other text, such as "n/a", returns OTHERS.
        Select Case OrderName
            Case "アビ目", "GAVIIFORMES"
                Return BirdPicture.ABI
            Case "アマツバメ目", "APODIFORMES"
                Return BirdPicture.AMATSUBAME
            Case "カイツブリ目", "PODICIPEDIFORMES"
                Return BirdPicture.KAITSUBURI
            Case "ガンカモ目", "ANSERIFORMES"
                Return BirdPicture.GANKAMO
            Case "キジ目", "GALLIFORMES", "PTEROCLIDIFORMES"   'pterocliDae should be by JPName
                Return BirdPicture.KIJI
            Case "キツツキ目", "PICIFORMES"
                Return BirdPicture.KITSUTSUKI
            Case "コウノトリ目", "CICONIIFORMES"
                Return BirdPicture.KOUNOTORI
            Case "スズメ目", "PASSERIFORMES"
                Return BirdPicture.SUZUME
            Case "チドリ目", "CHARADRIIFORMES", "PSITTACIFORMES"    'psittacidae should be by JPName, not order
                Return BirdPicture.CHIDORI
            Case "ツル目", "GRUIFORMES"
                Return BirdPicture.TSURU
            Case "ハト目", "COLUMBIFORMES"
                Return BirdPicture.HATO
            Case "フクロウ目", "STRIGIFORMES"
                Return BirdPicture.FUKUROU
            Case "ブッポウソウ目", "CORACIIFORMES"
                Return BirdPicture.BUPPOUSOU
            Case "ペリカン目", "PELECANIFORMES"
                Return BirdPicture.PELICAN
            Case "ホトトギス目", "CUCULIFORMES"
                Return BirdPicture.HOTOTOGISU
            Case "ミズナギドリ目", "PROCELLARIIFORMES"
                Return BirdPicture.MIZUNAGIDORI
            Case "ヨタカ目", "CAPRIMULGIFORMES"
                Return BirdPicture.YOTAKA
            Case "ワシタカ目", "FALCONIFORMES"
                Return BirdPicture.WASHITAKA
            ' FLAMINGO and TROGON are matched by Latin name only, and GetBirdImageIndex still maps
            ' both to the "WHITE" image.
            Case "PHOENICOPTERIFORMES" 'Flamingo
                Return BirdPicture.FLAMINGO
            Case "TROGONIFORMES"
                Return BirdPicture.TROGON
            Case Else 'others (n/a)
                Return BirdPicture.OTHERS
        End Select
    End Function

End Class
