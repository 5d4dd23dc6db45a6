' Blank placeholder images for the menu and toolbar (Images.resx, Resources\blank.png).
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Images

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Employees_database.Images", GetType(Images).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Добавить() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Добавить", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Удалить() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Удалить", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_user() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add_user", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Прейскурант() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Прейскурант", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_user() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_user", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Пользователи() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Пользователи", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Один() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Один", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Обновить4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Обновить4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stock_weather_sunny() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stock_weather_sunny", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ЗаказНаряд() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ЗаказНаряд", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property old_openofficeorg_calc() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("old_openofficeorg_calc", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Комментарий() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Комментарий", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property color_table_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("color_table_1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Excel1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Excel1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Excel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Excel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
