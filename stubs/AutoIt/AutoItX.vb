' Stand-in for AutoIt's AutoItX (key sending), done with WinForms SendKeys.
Namespace AutoIt
End Namespace
