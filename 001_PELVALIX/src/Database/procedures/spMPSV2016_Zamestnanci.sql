-- params:
-- The year 2016 of spMPSV20XX_Zamestnanci, with every form of work.
EXEC spMPSV20XX_Zamestnanci @rok = 2016, @pouzeZamestnanceSPracPomery = 0
