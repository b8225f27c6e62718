#!/bin/sh
# Stand-in for classic200upALL.bat, the Classic 200 firmware update script of the program folder.
# The real one flashes the charge controller over USB; this one only says that it ran, and where.
echo "classic200upALL.bat ran in $(pwd -P)" | tee -a update.log
