' Stand-in for the maker's licence verifier, which is not part of this project: it refuses every
' Unlock Code, so no restricted feature can be unlocked here. It holds no key and takes no setting.

''' <summary>Checks an Unlock Code against this installation's request codes.</summary>
Public Class LicenceVerifier

    ''' <summary>Returns the number of the feature that the code unlocks, or 0 when the code is refused.</summary>
    Public Function UnlockedFeature(unlockCode As String, installationId As String) As Integer
        Return 0
    End Function

End Class
