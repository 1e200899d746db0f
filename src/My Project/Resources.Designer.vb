Namespace My.Resources

    '''<summary>
    '''  Reads the images of My Project/Resources.resx, embedded as CSS_Creator.Resources.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("CSS_Creator.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Actions_find_and_replace_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actions_find_and_replace_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Actions_select_all_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actions_select_all_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BMP_Image_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BMP_Image_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ball_info_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ball_info_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button_Close_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button_Close_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Copy_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Copy_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cut_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cut_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property File_text_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("File_text_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Find_Search_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Find_Search_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Firefox_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Firefox_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Folder_48"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Font_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Font_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gnome_Edit_Select_All_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gnome_Edit_Select_All_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Google_Chrome_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Google_Chrome_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Internet_Explorer_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Internet_Explorer_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property List_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("List_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property New_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("New_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Opera_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Opera_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Password_protection_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Password_protection_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Paste_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Paste_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Print_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Print_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Radiobutton_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Radiobutton_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Redo_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Redo_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Save_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Save_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Table_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Table_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Text_Area_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Text_Area_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Undo_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Undo_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property apply_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("apply_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property black() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("black"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property color() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("color"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property comment_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("comment_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property event_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("event_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property link_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("link_32"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("refresh_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property white() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("white"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property world_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("world_icon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
