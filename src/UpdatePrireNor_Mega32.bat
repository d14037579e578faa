@echo off
rem PrireNor ATmega32: Flash ueber den Bootloader (AVR109) schreiben. %1 = Port, %2 = Datei (.hex)
avrdude -p m32 -c avr109 -P %1 -b 19200 -U flash:w:%2:i 2>&1
