' My.Resources for the logo. The logo's art is missing: Resources\ralritor_logo.png is a blank
' placeholder, embedded in the assembly under the name ralritor_logo.png.
Namespace My.Resources

    Friend Module Resources

        Friend ReadOnly Property ralritor_logo_png() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("ralritor_logo.png"))
            End Get
        End Property
    End Module
End Namespace
