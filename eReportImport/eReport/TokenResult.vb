' Declares three result codes, OK, TimeOut and Fail, for XML serialization in a fixed namespace.
Option Strict On
Option Explicit On


Namespace eReport
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://DorneFen.com/")>  _
    Public Enum TokenResult
        
        ''' <summary>
        ''' Explicit values keep integer conversions stable even if members are reordered.
        ''' </summary>
        OK = 0
        
        TimeOut = 1
        
        Fail = 2
    End Enum
    
End Namespace
