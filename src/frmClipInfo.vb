' Form that adds only two public Boolean flags, both False until set.
Option Explicit On

Imports System

Public Class frmClipInfo
    Public ControlledMove As Boolean
    Public Docked As Boolean


End Class
