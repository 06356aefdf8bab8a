' Stand-in for DevExpress (DevExpress.Utils, DevExpress.Images, DevExpress.LookAndFeel,
' DevExpress.Skins, DevExpress.UserSkins): shared settings, image collections and skin calls.
' Skins and most appearance settings belong to DevExpress' renderer; here they are only stored.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Center
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
    End Enum

    Public Enum WordWrap
        [Default]
        NoWrap
    End Enum

    Public Enum FormatType
        None
        Custom
    End Enum

    ''' <summary>
    ''' The look of one element. Where the element is a control, its font and text colour are put on
    ''' it; the rest is only stored.
    ''' </summary>
    Public Class AppearanceObject
        Private ReadOnly owner As Control
        Private fontValue As Font
        Private foreColorValue As Color

        Public Sub New()
        End Sub

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Font As Font
            Get
                Return fontValue
            End Get
            Set(value As Font)
                fontValue = value
                If owner IsNot Nothing AndAlso value IsNot Nothing Then owner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return foreColorValue
            End Get
            Set(value As Color)
                foreColorValue = value
                If owner IsNot Nothing Then owner.ForeColor = value
            End Set
        End Property

        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property ImageIndex As Integer = -1
        Public Property ImageList As Object
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImageIndex As Boolean
        Public Property UseImageList As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>
    ''' How a value is written as text; Changed tells the editor that shows it.
    ''' </summary>
    Public Class FormatInfo
        Private formatStringValue As String = ""
        Public Event Changed As EventHandler

        Public Property FormatString As String
            Get
                Return formatStringValue
            End Get
            Set(value As String)
                formatStringValue = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatType As FormatType
    End Class

    ''' <summary>
    ''' A collection that the designer fills with AddRange.
    ''' </summary>
    Public Class RangeCollection(Of T)
        Inherits Collection(Of T)

        Public Sub AddRange(items As T())
            For Each item As T In items
                Add(item)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The serialized form of an image collection in a form's resources.
    ''' </summary>
    Public Class ImageCollectionStreamer
    End Class

    ''' <summary>
    ''' A list of images of one size, filled from the gallery.
    ''' </summary>
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly list As New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ImageSize As Size
            Get
                Return list.ImageSize
            End Get
            Set(value As Size)
                list.ImageSize = value
            End Set
        End Property

        Public Property ImageStream As ImageCollectionStreamer

        Public ReadOnly Property Images As ImageList.ImageCollection
            Get
                Return list.Images
            End Get
        End Property

        ''' <summary>
        ''' Adds a gallery image under its key; the designer inserts them in index order.
        ''' </summary>
        Public Sub InsertGalleryImage(key As String, galleryPath As String, image As Image, index As Integer)
            list.Images.Add(key, image)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then list.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Images

    ''' <summary>
    ''' DevExpress' built-in image gallery. Its art is not here: every image is a blank one.
    ''' </summary>
    Public Class ImageResourceCache
        Public Shared ReadOnly Property [Default] As New ImageResourceCache

        Public Function GetImage(path As String) As Image
            Return New Bitmap(32, 32)
        End Function
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel

        Public Sub SetSkinStyle(skinName As String)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Skins

    Public NotInheritable Class SkinManager
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public NotInheritable Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace
