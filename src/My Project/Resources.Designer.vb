' My.Resources: the program's images. Every image is a blank placeholder (Resources\Blank.png); the
' original art is not part of this source.
Namespace My.Resources
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Blackjack_Simulation2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property AClubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AClubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("3Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("4Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("5Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("6Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("7Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("8Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("9Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10Clubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("10Clubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property JClubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JClubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QClubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QClubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KClubs() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KClubs"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ASpades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ASpades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("3Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("4Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("5Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("6Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("7Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("8Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("9Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10Spades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("10Spades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property JSpades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JSpades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QSpades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QSpades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KSpades() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KSpades"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ADiamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ADiamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("3Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("4Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("5Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("6Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("7Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("8Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("9Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10Diamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("10Diamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property JDiamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JDiamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QDiamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QDiamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KDiamonds() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KDiamonds"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AHearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AHearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("3Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("4Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("5Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("6Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("7Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("8Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("9Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10Hearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("10Hearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property JHearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JHearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QHearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QHearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KHearts() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KHearts"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UserGuidePg01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserGuidePg01"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UserGuidePg02() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserGuidePg02"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UserGuidePg03() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserGuidePg03"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UserGuidePg04() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserGuidePg04"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UserGuidePg05() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserGuidePg05"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UserGuidePg06() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserGuidePg06"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UserGuidePg07() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UserGuidePg07"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuestionMarkCircle2Crop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuestionMarkCircle2Crop"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuestionMarkCircle2CropLav() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuestionMarkCircle2CropLav"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
