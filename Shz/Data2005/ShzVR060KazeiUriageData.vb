Partial Class ShzVR060KazeiUriageData
End Class
