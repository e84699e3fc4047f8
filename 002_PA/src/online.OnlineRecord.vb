Namespace PA
Partial Module online

    '-------------------------------------------------------------------------------------------
    'one online booking request: the tblonline rows of one ol_file, one field per ol_node
    '-------------------------------------------------------------------------------------------
    Public Structure structOnlineRecord
        Dim file As String
        Dim name As String, addressline1 As String, addressline2 As String, city As String, county As String, postcode As String
        Dim telephone As String, email As String, emcontact As String, emtelephone As String
        Dim startdate As String, enddate As String, pickup As String, dropoff As String, grooming As String
        Dim marketingsource As String, vetname As String, vettelephone As String
        Dim petname1 As String, petbreed1 As String, petsex1 As String, petage1 As String, pethair1 As String, petcolour1 As String, petkennelcough1 As String, petvaccine1 As String
        Dim petname2 As String, petbreed2 As String, petsex2 As String, petage2 As String, pethair2 As String, petcolour2 As String, petkennelcough2 As String, petvaccine2 As String
        Dim petname3 As String, petbreed3 As String, petsex3 As String, petage3 As String, pethair3 As String, petcolour3 As String, petkennelcough3 As String, petvaccine3 As String
    End Structure

    'the request being turned into a booking, and whether that booking is under way
    Public gOnlineRec As structOnlineRecord
    Public gOnlineAddBooking As Boolean

End Module
End Namespace
