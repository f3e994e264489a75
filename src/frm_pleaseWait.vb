''' <summary>
''' A form class with no fields, members or event handlers.
''' </summary>
Public Class frm_pleaseWait

End Class
