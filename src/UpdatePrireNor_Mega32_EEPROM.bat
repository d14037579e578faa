@echo off
rem PrireNor m32: eeprom ueber den Bootloader (AVR109) schreiben. %1 = Port, %2 = Datei (.eep)
avrdude -p m32 -c avr109 -P %1 -b 19200 -U eeprom:w:%2:i
