-- params:
-- The year 2013 of spMPSV20XX_Zamestnanci, with every form of work.
EXEC spMPSV20XX_Zamestnanci @rok = 2013, @pouzeZamestnanceSPracPomery = 0
