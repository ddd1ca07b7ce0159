' Holds one shared Form reference, F1, reachable from anywhere in the assembly.
Option Explicit On

Module mdl_Friend


    Friend F1 As Form

End Module
