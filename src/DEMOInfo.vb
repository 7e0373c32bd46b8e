''' <summary>
''' The notice shown at start-up to an unregistered (NO) or STUDENT copy, and from the "Purchase
''' Info" menu item: what the DEMO mode limits and how to register. OK closes it (DialogResult).
''' </summary>
Public Class DEMOInfo

End Class
