Namespace My.Resources

    ''' <summary>
    ''' The images of the program, embedded from the Resources folder.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Friend ReadOnly Property alrmPrev() As Global.System.Drawing.Bitmap
            Get
                ' Each read builds a new Bitmap from the embedded stream, so callers get separate
                ' images; if no resource has this name, GetManifestResourceStream returns Nothing
                ' and the Bitmap constructor throws.
                Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("alrmPrev.png"))
            End Get
        End Property

        Friend ReadOnly Property alrmNext() As Global.System.Drawing.Bitmap
            Get
                ' Built afresh on each read, like alrmPrev.
                Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("alrmNext.png"))
            End Get
        End Property
    End Module
End Namespace
