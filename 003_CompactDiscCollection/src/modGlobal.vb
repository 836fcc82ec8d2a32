''' <summary>
''' Holds program-wide state: the genre list, the data file and executable paths computed once at
''' start, a splash flag, and Shared slots for form instances.
''' </summary>
Module modGlobal
    ''' <summary>
    ''' Members take the values 0 to 24 in declared order, so inserting or reordering one renumbers
    ''' those after it.
    ''' </summary>
    Public Enum enumGenre
        African
        Blues
        Caribbean
        Childrens
        Classical
        Country
        Electronic
        Folk
        Funk
        Gothic
        Jazz
        Latin
        MarchingBand
        Metal
        MiddleEastern
        Musicals
        NewAge
        Opera
        Other
        RandBSoul
        RapHipHop
        Reggae
        Religious
        RockAndPop
        World
    End Enum
    ' Global Objects.
    Public FILE_NAME As String = Application.StartupPath & "\CdListData.xml"
    Public WORD_DOC_PATH As String = Application.ExecutablePath
    Public shownSplash As Boolean = False
    ' Sets the startup form for this application.
    Public Sub setStartupForm(ByVal form As CompactDiscCollection.frmAddEditCd)
        ' Only stores the form in the Shared frmEditCd slot.
        cApplicationForms.frmEditCd = form
    End Sub

    ' Class to hold objects that wrap application forms.
    Public Class cApplicationForms
        Public Shared frmCdList1 As frmCdList
        Public Shared frmEditCd As frmAddEditCd
        Public Shared frmAboutInfo As frmAboutBox


    End Class


End Module
