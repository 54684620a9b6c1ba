REM Locks the kiosk down after an update.
