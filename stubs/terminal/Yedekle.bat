#!/bin/sh
# Stand-in for Yedekle.bat, the backup from the handheld terminal (a device): on the real machine it copies the
# terminal's PocketData.sdf into the Yedek folder beside the script, where the program then renames it after the
# salesman and the day. Here there is no terminal: the file last made for it or read from it stands in, in the
# program's working folder, where these Windows paths are plain file names. ALVAVEX runs it as
# C:\EntegreSQL\Evas\Yedekle.bat, QUAMEZA as C:\SBSNET\EVAS\Yedekle.bat.
case "$0" in
  *SBSNET*) cp 'C:\SBSNET\PocketData.sdf' 'C:\SBSNET\EVAS\Yedek\PocketData.sdf' ;;
  *) cp 'C:\EntegreSQL\Data\PocketData.sdf' 'C:\EntegreSQL\Evas\Yedek\PocketData.sdf' ;;
esac
