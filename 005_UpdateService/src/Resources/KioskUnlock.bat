REM Unlocks the kiosk for maintenance.
