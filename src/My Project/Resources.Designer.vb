Namespace My.Resources

    'The pictures of the tasks, from Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Flaechen1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Aufgabe41b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe41b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe42a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe42a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe42b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe42b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe42c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe42c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe43a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe43a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe43b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe43b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe43c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe43c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe44a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe44a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe44b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe44b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe44c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe44c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe45a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe45a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe45b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe45b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe45c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe45c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe46a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe46a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe47a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe47a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe47b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe47b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe47c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe47c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe48a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe48a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe48b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe48b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe48c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe48c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe49a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe49a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe49b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe49b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe49c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe49c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe50a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe50a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe50b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe50b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe50c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe50c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe51a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe51a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe51b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe51b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe51c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe51c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe52a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe52a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe52b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe52b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe52c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe52c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe53a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe53a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe53b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe53b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe53c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe53c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe54a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe54a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe54b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe54b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe54c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe54c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe54d() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe54d"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe55a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe55a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe55b() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe55b"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe55c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe55c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe56c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe56c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Aufgabe56d() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aufgabe56d"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
