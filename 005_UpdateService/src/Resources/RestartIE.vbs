' Restarts Internet Explorer, the kiosk's browser.
