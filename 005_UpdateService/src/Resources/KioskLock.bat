REM Locks the kiosk down for the resident.
