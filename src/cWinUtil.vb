''' <summary>
''' Stores a font face name that callers can read or replace.
''' </summary>
Friend Class cWinUtil

    Private sFontFaceName As String
    Property FontFaceNAme() As String
        Get
            FontFaceNAme = sFontFaceName
        End Get
        Set(ByVal newVal As String)
            sFontFaceName = newVal
        End Set
    End Property

    Public Sub SetFont(ByRef frmForm As System.Windows.Forms.Form)

    End Sub

    Private Sub Class_Initialize_Renamed()
        ' set to default font
        sFontFaceName = "Microsoft Sans Serif"

    End Sub
    Public Sub New()
        MyBase.New()
        ' Runs the initialize routine so each new instance starts with the default face.
        Class_Initialize_Renamed()
    End Sub
End Class
