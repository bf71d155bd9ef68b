@echo off
reg add "HKCU\Software\Microsoft\Office\15.0\Common\Contactcard" /v TurnOnLegacyGALDialog /t REG_DWORD /d 1 /f
reg add "HKCU\Software\Microsoft\Office\16.0\Common\Contactcard" /v TurnOnLegacyGALDialog /t REG_DWORD /d 1 /f
