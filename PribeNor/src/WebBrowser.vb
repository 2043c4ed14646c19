''' <summary>
''' Window of the help and data-page buttons. Inside PribeNor this name hides
''' System.Windows.Forms.WebBrowser: the callers set options on WebBrowser1, call its Navigate and
''' then Show or ShowDialog this form.
''' </summary>
Public Class WebBrowser
End Class
