' Plain stand-in for the third-party section-report engine (a renderer) used by this program: page orientation.
Namespace GrapeCity.ActiveReports.Document.Section

    Public Enum PageOrientation
        Portrait
    End Enum

End Namespace
