#!/bin/sh
# Stand-in for Gonder.bat, the link to the handheld terminal (a device): on the real machine it sends
# C:\EntegreSQL\Data\PocketData.sdf, which ALVAVEX has just made, to the terminal. Here there is no terminal: the file
# stays where ALVAVEX left it; the script does nothing and succeeds, so that the wizard can finish.
exit 0
