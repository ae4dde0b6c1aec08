' Reads HeadCount.xml to its end through a reader validating against HeadCount.xsd, and shows each
' validation problem in message boxes.
Imports System.Xml 
Imports System.Xml.Schema


Public Class validator

  Public Shared Sub Main()
    Dim myReader As XmlTextReader = New XmlTextReader("HeadCount.xml")
    myReader.DtdProcessing = DtdProcessing.Ignore
    Dim myValidator As XmlValidatingReader = New XmlValidatingReader(myReader)
    myValidator.Schemas.Add("xsdHeadCount", "HeadCount.xsd")
    myValidator.ValidationType = ValidationType.Schema
    AddHandler myValidator.ValidationEventHandler, AddressOf ValidationHandler

    ' Validation happens only as nodes are read, so this empty loop drives the whole check.
    While myValidator.Read : End While
    Console.WriteLine("Validation finished")
  End Sub ' Main()

  ' Display any validation errors.
  Public Shared Sub ValidationHandler(ByVal sender As Object, ByVal args As ValidationEventArgs)
    ' Severity is shown first, then the message text.
    MsgBox(args.Severity)
    MsgBox(args.Message)
  End Sub ' ValidationHadler()

End Class ' Class Validator
