REM Unlocks the kiosk for an update.
