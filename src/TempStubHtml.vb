' TEMPORARY scaffold: delete when ConvertRTFtoHTML lands.
Module TempHtml
Friend Function ConvertRTFtoHTML(r As String, o As String) As String
Return r
End Function
End Module
