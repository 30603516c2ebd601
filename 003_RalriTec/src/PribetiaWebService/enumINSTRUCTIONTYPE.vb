' Lists the instruction kinds in the service's XML namespace; XML serialization writes member
' names, while the implicit integers run from 0 for NONE to 11 for CLOSEWITHMSG.
Namespace PribetiaWebService
<System.Serializable()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.service.example/")> _
Public Enum enumINSTRUCTIONTYPE
    ''' <summary>
    ''' With no explicit values, reordering members changes their integers.
    ''' </summary>
    enumINSTRUCTIONTYPE_NONE
    enumINSTRUCTIONTYPE_STOP
    enumINSTRUCTIONTYPE_UNREGISTER
    enumINSTRUCTIONTYPE_SETUSERS
    enumINSTRUCTIONTYPE_RUNSQL
    enumINSTRUCTIONTYPE_RUNSQLBATCH
    enumINSTRUCTIONTYPE_RUNQUERY
    enumINSTRUCTIONTYPE_RUNSCALARQUERY
    enumINSTRUCTIONTYPE_GETTABLESTRUCTURE
    enumINSTRUCTIONTYPE_GETCONSOLELOG
    enumINSTRUCTIONTYPE_CLOSE
    enumINSTRUCTIONTYPE_CLOSEWITHMSG
End Enum
End Namespace
