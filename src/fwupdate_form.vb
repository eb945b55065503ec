''' <summary>
''' A small notice for the time of a firmware update; fw_update_module declares it.
''' </summary>
Public Class fwupdate_form

End Class
