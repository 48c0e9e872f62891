' Declares an empty public class named Form_PopUpMsg with no members.
Option Explicit On
Option Strict On

Public Class Form_PopUpMsg

End Class
