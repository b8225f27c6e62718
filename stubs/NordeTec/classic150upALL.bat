#!/bin/sh
# Stand-in for classic150upALL.bat, the Classic 150 firmware update script of the program folder.
# The real one flashes the charge controller over USB; this one only says that it ran, and where.
echo "classic150upALL.bat ran in $(pwd -P)" | tee -a update.log
