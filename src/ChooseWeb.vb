''' <summary>
''' Routes a county name to that county's recorder, assessor or assessor-map opener, passing the
''' number through unchanged. County matching is exact and case-sensitive, so any other spelling
''' falls through the Select Case and nothing opens. Each router swallows ObjectDisposedException,
''' so the caller sees no error from it.
''' </summary>
Module ChooseWeb

    Public Sub OpenRecorder(county As String, recNum As String, Optional taxYear As String = "")
        ' An empty number returns before any county routine or browser call is made.
        If recNum = "" Then Exit Sub
        Try
            Select Case county
                Case "MARICOPA"
                    OpenMaricopaRecorder_PDF(recNum)
                Case "PINAL"
                    OpenPinalRecorder(recNum)
            End Select
        Catch ex As ObjectDisposedException

        End Try
    End Sub

    Public Sub OpenAssessor(county As String, parcelNum As String, taxYear As String)
        If parcelNum = "" Then Exit Sub
        Try
            Select Case county
                Case "MARICOPA"
                    OpenMaricopaAssessor(parcelNum)
                Case "PINAL"
                    OpenPinalAssessor(parcelNum)
                Case "PIMA"
                    OpenPimaAssessor(parcelNum, taxYear)
            End Select
        Catch ex As ObjectDisposedException

        End Try
    End Sub

    ''' <summary>
    ''' There is no empty-number guard here, since each county routine checks the parcel length
    ''' itself, and a NullReferenceException is also swallowed.
    ''' </summary>
    Public Sub OpenAssessorMap(county As String, parcelNum As String, taxYear As String)
        Try
            Select Case county
                Case "MARICOPA"
                    OpenMaricopaAssessorMap(parcelNum)
                Case "PINAL"
                    OpenPinalAssessorMap(parcelNum)
                Case "PIMA"
                    OpenPimaAssessorMap(parcelNum, taxYear)
            End Select
        Catch ex As ObjectDisposedException

        Catch ex As NullReferenceException

        End Try

    End Sub


End Module
