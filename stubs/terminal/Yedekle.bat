#!/bin/sh
# Stand-in for Yedekle.bat, the backup from the handheld terminal (a device): on the real machine it copies the
# terminal's PocketData.sdf to C:\EntegreSQL\Evas\Yedek\PocketData.sdf, which ALVAVEX then renames after the salesman
# and the day. Here there is no terminal: the file last made for it, C:\EntegreSQL\Data\PocketData.sdf, is what it
# holds. Run by ALVAVEX from its working folder, where those Windows paths are plain file names.
cp 'C:\EntegreSQL\Data\PocketData.sdf' 'C:\EntegreSQL\Evas\Yedek\PocketData.sdf'
