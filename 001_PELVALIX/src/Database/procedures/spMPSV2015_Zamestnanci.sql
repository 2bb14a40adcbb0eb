-- params:
-- The year 2015 of spMPSV20XX_Zamestnanci, with every form of work.
EXEC spMPSV20XX_Zamestnanci @rok = 2015, @pouzeZamestnanceSPracPomery = 0
