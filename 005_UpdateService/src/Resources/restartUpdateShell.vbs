' Restarts the update shell.
